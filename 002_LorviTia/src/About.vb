Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The program's name is the one the main window's title gives.
        lblName.Text = frmMain.Text
    End Sub
End Class
