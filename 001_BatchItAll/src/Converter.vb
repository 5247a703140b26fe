Public Class Converter

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim filetype As String = ComboBox1.Text

        Dim strname As String

        If ComboBox1.Text = "" Then
            MsgBox("No file type selected")
            ' The form stays open for a type to be chosen.
            Exit Sub
        Else : If MsgBox(" Convert to a " & filetype & " file?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                ' Drops the extension from the path: C:\a\report.txt (15 chars, extension 4) keeps
                ' the first 11, C:\a\report.
                strname = Mid(TextBox1.Text, 1, Len(TextBox1.Text) - Len(System.IO.Path.GetExtension(TextBox1.Text)))

                ' The bytes are copied unchanged; only the extension differs. A file that cannot be
                ' copied, such as a missing one, is reported instead.
                Try
                    FileSystem.FileCopy(TextBox1.Text, strname & filetype)

                    MsgBox("File Conversion Complete!")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' Runs once a conversion is done, cancelled or reported as failed.
        Me.Close()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub
End Class
