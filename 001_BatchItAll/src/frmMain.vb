Public Class frmMain
    ''' <summary>
    ''' Holds the last Find string, which frmSearch reads when it opens.
    ''' </summary>
    Public searchString As String = DBNull.Value.ToString()

    ''' <summary>
    ''' Each menu item opens its window with this form as the owner.
    ''' </summary>
    Private Sub msMnuColorPicker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuColorPicker.Click
        ColorControl.Show(Me)
    End Sub

    Private Sub msMnuConverter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuConverter.Click
        Converter.Show(Me)
    End Sub

    Private Sub msMnuFileSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuFileSize.Click
        FileSize.Show(Me)
    End Sub

    Private Sub msMnuDocumentInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuDocumentInfo.Click
        TextPadInfo.Show(Me)
    End Sub

    Private Sub msMnuDateTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuDateTime.Click
        frmDateTime.Show(Me)
    End Sub

    Private Sub msMnuReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuReplace.Click
        frmSearch.Show(Me)
    End Sub
End Class
