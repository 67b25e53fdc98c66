<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LightningItems
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lName1 = New System.Windows.Forms.Label()
        Me.lName2 = New System.Windows.Forms.Label()
        Me.lName3 = New System.Windows.Forms.Label()
        Me.lName4 = New System.Windows.Forms.Label()
        Me.lName5 = New System.Windows.Forms.Label()
        Me.lName6 = New System.Windows.Forms.Label()
        Me.lName7 = New System.Windows.Forms.Label()
        Me.lName8 = New System.Windows.Forms.Label()
        Me.lName9 = New System.Windows.Forms.Label()
        Me.lName10 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lItem1 = New System.Windows.Forms.Label()
        Me.lItem2 = New System.Windows.Forms.Label()
        Me.lItem3 = New System.Windows.Forms.Label()
        Me.lItem4 = New System.Windows.Forms.Label()
        Me.lItem5 = New System.Windows.Forms.Label()
        Me.lItem6 = New System.Windows.Forms.Label()
        Me.lItem7 = New System.Windows.Forms.Label()
        Me.lItem8 = New System.Windows.Forms.Label()
        Me.lItem9 = New System.Windows.Forms.Label()
        Me.lItem10 = New System.Windows.Forms.Label()
        Me.txtItem1 = New System.Windows.Forms.TextBox()
        Me.txtItem2 = New System.Windows.Forms.TextBox()
        Me.txtItem3 = New System.Windows.Forms.TextBox()
        Me.txtItem4 = New System.Windows.Forms.TextBox()
        Me.txtItem5 = New System.Windows.Forms.TextBox()
        Me.txtItem6 = New System.Windows.Forms.TextBox()
        Me.txtItem7 = New System.Windows.Forms.TextBox()
        Me.txtItem8 = New System.Windows.Forms.TextBox()
        Me.txtItem9 = New System.Windows.Forms.TextBox()
        Me.txtItem10 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lTotel10 = New System.Windows.Forms.Label()
        Me.lTotel9 = New System.Windows.Forms.Label()
        Me.lTotel8 = New System.Windows.Forms.Label()
        Me.lTotel7 = New System.Windows.Forms.Label()
        Me.lTotel6 = New System.Windows.Forms.Label()
        Me.lTotel5 = New System.Windows.Forms.Label()
        Me.lTotel4 = New System.Windows.Forms.Label()
        Me.lTotel3 = New System.Windows.Forms.Label()
        Me.lTotel2 = New System.Windows.Forms.Label()
        Me.lTotel1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lSumTotal = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Item Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(210, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Price"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(379, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Amount"
        '
        'lName1
        '
        Me.lName1.AutoSize = true
        Me.lName1.Location = New System.Drawing.Point(27, 43)
        Me.lName1.Name = "lName1"
        Me.lName1.Size = New System.Drawing.Size(100, 13)
        Me.lName1.TabIndex = 4
        Me.lName1.Text = "Ceiling fan with light"
        '
        'lName2
        '
        Me.lName2.AutoSize = true
        Me.lName2.Location = New System.Drawing.Point(27, 81)
        Me.lName2.Name = "lName2"
        Me.lName2.Size = New System.Drawing.Size(115, 13)
        Me.lName2.TabIndex = 5
        Me.lName2.Text = "Outdoor solar Led Strip"
        '
        'lName3
        '
        Me.lName3.AutoSize = true
        Me.lName3.Location = New System.Drawing.Point(27, 119)
        Me.lName3.Name = "lName3"
        Me.lName3.Size = New System.Drawing.Size(98, 13)
        Me.lName3.TabIndex = 6
        Me.lName3.Text = "Halogen Floor lamp"
        '
        'lName4
        '
        Me.lName4.AutoSize = true
        Me.lName4.Location = New System.Drawing.Point(27, 157)
        Me.lName4.Name = "lName4"
        Me.lName4.Size = New System.Drawing.Size(110, 13)
        Me.lName4.TabIndex = 7
        Me.lName4.Text = "Emergrency Flashlight"
        '
        'lName5
        '
        Me.lName5.AutoSize = true
        Me.lName5.Location = New System.Drawing.Point(27, 195)
        Me.lName5.Name = "lName5"
        Me.lName5.Size = New System.Drawing.Size(75, 13)
        Me.lName5.TabIndex = 8
        Me.lName5.Text = "Solar Spotlight"
        '
        'lName6
        '
        Me.lName6.AutoSize = true
        Me.lName6.Location = New System.Drawing.Point(27, 233)
        Me.lName6.Name = "lName6"
        Me.lName6.Size = New System.Drawing.Size(148, 13)
        Me.lName6.TabIndex = 9
        Me.lName6.Text = "Solar Metal Rooster Sculpture"
        '
        'lName7
        '
        Me.lName7.AutoSize = true
        Me.lName7.Location = New System.Drawing.Point(27, 271)
        Me.lName7.Name = "lName7"
        Me.lName7.Size = New System.Drawing.Size(90, 13)
        Me.lName7.TabIndex = 10
        Me.lName7.Text = "Hidden Spotlights"
        '
        'lName8
        '
        Me.lName8.AutoSize = true
        Me.lName8.Location = New System.Drawing.Point(27, 309)
        Me.lName8.Name = "lName8"
        Me.lName8.Size = New System.Drawing.Size(124, 13)
        Me.lName8.TabIndex = 11
        Me.lName8.Text = "Hampton Bay Chandelier"
        '
        'lName9
        '
        Me.lName9.AutoSize = true
        Me.lName9.Location = New System.Drawing.Point(27, 347)
        Me.lName9.Name = "lName9"
        Me.lName9.Size = New System.Drawing.Size(158, 13)
        Me.lName9.TabIndex = 12
        Me.lName9.Text = "Empire Crystal 9 gold Chandelier"
        '
        'lName10
        '
        Me.lName10.AutoSize = true
        Me.lName10.Location = New System.Drawing.Point(27, 385)
        Me.lName10.Name = "lName10"
        Me.lName10.Size = New System.Drawing.Size(132, 13)
        Me.lName10.TabIndex = 13
        Me.lName10.Text = "Night Light Lamp Projector"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(825, 423)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(54, 30)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = true
        '
        'lItem1
        '
        Me.lItem1.AutoSize = true
        Me.lItem1.Location = New System.Drawing.Point(205, 40)
        Me.lItem1.Name = "lItem1"
        Me.lItem1.Size = New System.Drawing.Size(25, 13)
        Me.lItem1.TabIndex = 15
        Me.lItem1.Text = "520"
        '
        'lItem2
        '
        Me.lItem2.AutoSize = true
        Me.lItem2.Location = New System.Drawing.Point(205, 81)
        Me.lItem2.Name = "lItem2"
        Me.lItem2.Size = New System.Drawing.Size(25, 13)
        Me.lItem2.TabIndex = 16
        Me.lItem2.Text = "110"
        '
        'lItem3
        '
        Me.lItem3.AutoSize = true
        Me.lItem3.Location = New System.Drawing.Point(205, 119)
        Me.lItem3.Name = "lItem3"
        Me.lItem3.Size = New System.Drawing.Size(25, 13)
        Me.lItem3.TabIndex = 17
        Me.lItem3.Text = "380"
        '
        'lItem4
        '
        Me.lItem4.AutoSize = true
        Me.lItem4.Location = New System.Drawing.Point(205, 157)
        Me.lItem4.Name = "lItem4"
        Me.lItem4.Size = New System.Drawing.Size(19, 13)
        Me.lItem4.TabIndex = 18
        Me.lItem4.Text = "89"
        '
        'lItem5
        '
        Me.lItem5.AutoSize = true
        Me.lItem5.Location = New System.Drawing.Point(205, 195)
        Me.lItem5.Name = "lItem5"
        Me.lItem5.Size = New System.Drawing.Size(25, 13)
        Me.lItem5.TabIndex = 19
        Me.lItem5.Text = "155"
        '
        'lItem6
        '
        Me.lItem6.AutoSize = true
        Me.lItem6.Location = New System.Drawing.Point(205, 233)
        Me.lItem6.Name = "lItem6"
        Me.lItem6.Size = New System.Drawing.Size(31, 13)
        Me.lItem6.TabIndex = 20
        Me.lItem6.Text = "1450"
        '
        'lItem7
        '
        Me.lItem7.AutoSize = true
        Me.lItem7.Location = New System.Drawing.Point(205, 271)
        Me.lItem7.Name = "lItem7"
        Me.lItem7.Size = New System.Drawing.Size(25, 13)
        Me.lItem7.TabIndex = 21
        Me.lItem7.Text = "370"
        '
        'lItem8
        '
        Me.lItem8.AutoSize = true
        Me.lItem8.Location = New System.Drawing.Point(205, 309)
        Me.lItem8.Name = "lItem8"
        Me.lItem8.Size = New System.Drawing.Size(25, 13)
        Me.lItem8.TabIndex = 22
        Me.lItem8.Text = "450"
        '
        'lItem9
        '
        Me.lItem9.AutoSize = true
        Me.lItem9.Location = New System.Drawing.Point(205, 347)
        Me.lItem9.Name = "lItem9"
        Me.lItem9.Size = New System.Drawing.Size(31, 13)
        Me.lItem9.TabIndex = 23
        Me.lItem9.Text = "1400"
        '
        'lItem10
        '
        Me.lItem10.AutoSize = true
        Me.lItem10.Location = New System.Drawing.Point(205, 385)
        Me.lItem10.Name = "lItem10"
        Me.lItem10.Size = New System.Drawing.Size(25, 13)
        Me.lItem10.TabIndex = 24
        Me.lItem10.Text = "225"
        '
        'txtItem1
        '
        Me.txtItem1.Location = New System.Drawing.Point(382, 32)
        Me.txtItem1.Name = "txtItem1"
        Me.txtItem1.Size = New System.Drawing.Size(87, 20)
        Me.txtItem1.TabIndex = 25
        '
        'txtItem2
        '
        Me.txtItem2.Location = New System.Drawing.Point(382, 71)
        Me.txtItem2.Name = "txtItem2"
        Me.txtItem2.Size = New System.Drawing.Size(87, 20)
        Me.txtItem2.TabIndex = 26
        '
        'txtItem3
        '
        Me.txtItem3.Location = New System.Drawing.Point(382, 109)
        Me.txtItem3.Name = "txtItem3"
        Me.txtItem3.Size = New System.Drawing.Size(87, 20)
        Me.txtItem3.TabIndex = 27
        '
        'txtItem4
        '
        Me.txtItem4.Location = New System.Drawing.Point(382, 147)
        Me.txtItem4.Name = "txtItem4"
        Me.txtItem4.Size = New System.Drawing.Size(87, 20)
        Me.txtItem4.TabIndex = 28
        '
        'txtItem5
        '
        Me.txtItem5.Location = New System.Drawing.Point(382, 185)
        Me.txtItem5.Name = "txtItem5"
        Me.txtItem5.Size = New System.Drawing.Size(87, 20)
        Me.txtItem5.TabIndex = 29
        '
        'txtItem6
        '
        Me.txtItem6.Location = New System.Drawing.Point(382, 223)
        Me.txtItem6.Name = "txtItem6"
        Me.txtItem6.Size = New System.Drawing.Size(87, 20)
        Me.txtItem6.TabIndex = 30
        '
        'txtItem7
        '
        Me.txtItem7.Location = New System.Drawing.Point(382, 261)
        Me.txtItem7.Name = "txtItem7"
        Me.txtItem7.Size = New System.Drawing.Size(87, 20)
        Me.txtItem7.TabIndex = 31
        '
        'txtItem8
        '
        Me.txtItem8.Location = New System.Drawing.Point(382, 299)
        Me.txtItem8.Name = "txtItem8"
        Me.txtItem8.Size = New System.Drawing.Size(87, 20)
        Me.txtItem8.TabIndex = 32
        '
        'txtItem9
        '
        Me.txtItem9.Location = New System.Drawing.Point(382, 337)
        Me.txtItem9.Name = "txtItem9"
        Me.txtItem9.Size = New System.Drawing.Size(87, 20)
        Me.txtItem9.TabIndex = 33
        '
        'txtItem10
        '
        Me.txtItem10.Location = New System.Drawing.Point(382, 375)
        Me.txtItem10.Name = "txtItem10"
        Me.txtItem10.Size = New System.Drawing.Size(87, 20)
        Me.txtItem10.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.Location = New System.Drawing.Point(572, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 15)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Total"
        '
        'lTotel10
        '
        Me.lTotel10.AutoSize = true
        Me.lTotel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel10.Location = New System.Drawing.Point(566, 379)
        Me.lTotel10.Name = "lTotel10"
        Me.lTotel10.Size = New System.Drawing.Size(0, 13)
        Me.lTotel10.TabIndex = 55
        '
        'lTotel9
        '
        Me.lTotel9.AutoSize = true
        Me.lTotel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel9.Location = New System.Drawing.Point(566, 341)
        Me.lTotel9.Name = "lTotel9"
        Me.lTotel9.Size = New System.Drawing.Size(0, 13)
        Me.lTotel9.TabIndex = 54
        '
        'lTotel8
        '
        Me.lTotel8.AutoSize = true
        Me.lTotel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel8.Location = New System.Drawing.Point(566, 303)
        Me.lTotel8.Name = "lTotel8"
        Me.lTotel8.Size = New System.Drawing.Size(0, 13)
        Me.lTotel8.TabIndex = 53
        '
        'lTotel7
        '
        Me.lTotel7.AutoSize = true
        Me.lTotel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel7.Location = New System.Drawing.Point(566, 265)
        Me.lTotel7.Name = "lTotel7"
        Me.lTotel7.Size = New System.Drawing.Size(0, 13)
        Me.lTotel7.TabIndex = 52
        '
        'lTotel6
        '
        Me.lTotel6.AutoSize = true
        Me.lTotel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel6.Location = New System.Drawing.Point(566, 227)
        Me.lTotel6.Name = "lTotel6"
        Me.lTotel6.Size = New System.Drawing.Size(0, 13)
        Me.lTotel6.TabIndex = 51
        '
        'lTotel5
        '
        Me.lTotel5.AutoSize = true
        Me.lTotel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel5.Location = New System.Drawing.Point(566, 189)
        Me.lTotel5.Name = "lTotel5"
        Me.lTotel5.Size = New System.Drawing.Size(0, 13)
        Me.lTotel5.TabIndex = 50
        '
        'lTotel4
        '
        Me.lTotel4.AutoSize = true
        Me.lTotel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel4.Location = New System.Drawing.Point(566, 151)
        Me.lTotel4.Name = "lTotel4"
        Me.lTotel4.Size = New System.Drawing.Size(0, 13)
        Me.lTotel4.TabIndex = 49
        '
        'lTotel3
        '
        Me.lTotel3.AutoSize = true
        Me.lTotel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel3.Location = New System.Drawing.Point(566, 113)
        Me.lTotel3.Name = "lTotel3"
        Me.lTotel3.Size = New System.Drawing.Size(0, 13)
        Me.lTotel3.TabIndex = 48
        '
        'lTotel2
        '
        Me.lTotel2.AutoSize = true
        Me.lTotel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel2.Location = New System.Drawing.Point(566, 75)
        Me.lTotel2.Name = "lTotel2"
        Me.lTotel2.Size = New System.Drawing.Size(0, 13)
        Me.lTotel2.TabIndex = 47
        '
        'lTotel1
        '
        Me.lTotel1.AutoSize = true
        Me.lTotel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lTotel1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lTotel1.Location = New System.Drawing.Point(566, 34)
        Me.lTotel1.Name = "lTotel1"
        Me.lTotel1.Size = New System.Drawing.Size(0, 13)
        Me.lTotel1.TabIndex = 46
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(7, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "SumTotal"
        '
        'lSumTotal
        '
        Me.lSumTotal.AutoSize = true
        Me.lSumTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, CType((System.Drawing.FontStyle.Bold or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lSumTotal.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lSumTotal.Location = New System.Drawing.Point(7, 36)
        Me.lSumTotal.Name = "lSumTotal"
        Me.lSumTotal.Size = New System.Drawing.Size(0, 15)
        Me.lSumTotal.TabIndex = 57
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lSumTotal)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(703, 174)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(141, 66)
        Me.Panel1.TabIndex = 58
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(751, 423)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(59, 29)
        Me.btnCalc.TabIndex = 59
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = true
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(82, 436)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(122, 27)
        Me.btnUpdate.TabIndex = 149
        Me.btnUpdate.Text = "Update Items"
        Me.btnUpdate.UseVisualStyleBackColor = true
        '
        'LightningItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 465)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lTotel10)
        Me.Controls.Add(Me.lTotel9)
        Me.Controls.Add(Me.lTotel8)
        Me.Controls.Add(Me.lTotel7)
        Me.Controls.Add(Me.lTotel6)
        Me.Controls.Add(Me.lTotel5)
        Me.Controls.Add(Me.lTotel4)
        Me.Controls.Add(Me.lTotel3)
        Me.Controls.Add(Me.lTotel2)
        Me.Controls.Add(Me.lTotel1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtItem10)
        Me.Controls.Add(Me.txtItem9)
        Me.Controls.Add(Me.txtItem8)
        Me.Controls.Add(Me.txtItem7)
        Me.Controls.Add(Me.txtItem6)
        Me.Controls.Add(Me.txtItem5)
        Me.Controls.Add(Me.txtItem4)
        Me.Controls.Add(Me.txtItem3)
        Me.Controls.Add(Me.txtItem2)
        Me.Controls.Add(Me.txtItem1)
        Me.Controls.Add(Me.lItem10)
        Me.Controls.Add(Me.lItem9)
        Me.Controls.Add(Me.lItem8)
        Me.Controls.Add(Me.lItem7)
        Me.Controls.Add(Me.lItem6)
        Me.Controls.Add(Me.lItem5)
        Me.Controls.Add(Me.lItem4)
        Me.Controls.Add(Me.lItem3)
        Me.Controls.Add(Me.lItem2)
        Me.Controls.Add(Me.lItem1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lName10)
        Me.Controls.Add(Me.lName9)
        Me.Controls.Add(Me.lName8)
        Me.Controls.Add(Me.lName7)
        Me.Controls.Add(Me.lName6)
        Me.Controls.Add(Me.lName5)
        Me.Controls.Add(Me.lName4)
        Me.Controls.Add(Me.lName3)
        Me.Controls.Add(Me.lName2)
        Me.Controls.Add(Me.lName1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "LightningItems"
        Me.Text = "Lightning Promoted Items"
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lName1 As Label
    Friend WithEvents lName2 As Label
    Friend WithEvents lName3 As Label
    Friend WithEvents lName4 As Label
    Friend WithEvents lName5 As Label
    Friend WithEvents lName6 As Label
    Friend WithEvents lName7 As Label
    Friend WithEvents lName8 As Label
    Friend WithEvents lName9 As Label
    Friend WithEvents lName10 As Label
    Friend WithEvents btnOK As Button
    Friend WithEvents lItem1 As Label
    Friend WithEvents lItem2 As Label
    Friend WithEvents lItem3 As Label
    Friend WithEvents lItem4 As Label
    Friend WithEvents lItem5 As Label
    Friend WithEvents lItem6 As Label
    Friend WithEvents lItem7 As Label
    Friend WithEvents lItem8 As Label
    Friend WithEvents lItem9 As Label
    Friend WithEvents lItem10 As Label
    Friend WithEvents txtItem1 As TextBox
    Friend WithEvents txtItem2 As TextBox
    Friend WithEvents txtItem3 As TextBox
    Friend WithEvents txtItem4 As TextBox
    Friend WithEvents txtItem5 As TextBox
    Friend WithEvents txtItem6 As TextBox
    Friend WithEvents txtItem7 As TextBox
    Friend WithEvents txtItem8 As TextBox
    Friend WithEvents txtItem9 As TextBox
    Friend WithEvents txtItem10 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents lTotel10 As Label
    Friend WithEvents lTotel9 As Label
    Friend WithEvents lTotel8 As Label
    Friend WithEvents lTotel7 As Label
    Friend WithEvents lTotel6 As Label
    Friend WithEvents lTotel5 As Label
    Friend WithEvents lTotel4 As Label
    Friend WithEvents lTotel3 As Label
    Friend WithEvents lTotel2 As Label
    Friend WithEvents lTotel1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents lSumTotal As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnCalc As Button
    Friend WithEvents btnUpdate As Button
End Class
