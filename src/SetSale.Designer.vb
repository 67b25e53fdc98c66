<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetSale
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkSpecial = New System.Windows.Forms.CheckBox()
        Me.txtSpecialPercent = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'chkSpecial
        '
        Me.chkSpecial.AutoSize = True
        Me.chkSpecial.Location = New System.Drawing.Point(12, 14)
        Me.chkSpecial.Name = "chkSpecial"
        Me.chkSpecial.TabIndex = 0
        Me.chkSpecial.Text = "Special sale"
        Me.chkSpecial.UseVisualStyleBackColor = True
        '
        'txtSpecialPercent
        '
        Me.txtSpecialPercent.Location = New System.Drawing.Point(120, 12)
        Me.txtSpecialPercent.Name = "txtSpecialPercent"
        Me.txtSpecialPercent.Size = New System.Drawing.Size(60, 20)
        Me.txtSpecialPercent.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(184, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "% discount"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(90, 50)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(62, 22)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(168, 50)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(62, 22)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'SetSale
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(260, 85)
        Me.Controls.Add(Me.chkSpecial)
        Me.Controls.Add(Me.txtSpecialPercent)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "SetSale"
        Me.Text = "Special Sale"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkSpecial As CheckBox
    Friend WithEvents txtSpecialPercent As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
End Class
