''' <summary>
''' On load, labels lVersion with its own assembly's version number.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lVersion.Text = "Version " & GetType(AboutBox1).Assembly.GetName().Version.ToString()
    End Sub
End Class
