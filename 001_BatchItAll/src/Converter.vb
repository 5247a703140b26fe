Public Class Converter

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim filetype As String = ComboBox1.Text

        Dim strname As String

        If ComboBox1.Text = "" Then
            MsgBox("No file type selected")
        Else : If MsgBox(" Convert to a " & filetype & " file?") Then
                ' Drops the extension from the path: C:\a\report.txt (15 chars, extension 4) keeps
                ' the first 11, C:\a\report.
                strname = Mid(TextBox1.Text, 1, Len(TextBox1.Text) - Len(System.IO.Path.GetExtension(TextBox1.Text)))

                ' The bytes are copied unchanged; only the extension differs.
                FileSystem.FileCopy(TextBox1.Text, strname & filetype)

                MsgBox("File Conversion Complete!")
            End If
        End If
        ' Runs in every branch, even when no type was chosen.
        Me.Close()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim oFile As String = OpenFileDialog1.FileName
        TextBox1.Text = oFile
    End Sub
End Class
