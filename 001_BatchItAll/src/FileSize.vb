''' <summary>
''' Shows the character count of frmMain's txtPad as bits, bytes and decimal kilo-, mega- and
''' gigabytes, counting one character as one byte. The fields are computed once, when the form is
''' constructed, and written to the labels on Load; for example, 2500 characters give 20,000 bits
''' and 2.5 kilobytes.
''' </summary>
Public Class FileSize

    Dim fsize As Object = frmMain.txtPad.TextLength
    Dim bits As Object = fsize * 8
    Dim bytes As Object = fsize
    Dim kbytes As Object = fsize / 1000
    Dim mbytes As Object = fsize / 1000000
    Dim gbytes As Object = fsize / 1000000000


    Private Sub FileSize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BitsLbl.Text = FormatNumber(bits) & " Bits"
        BytesLbl.Text = FormatNumber(bytes) & " Bytes"
        KbytesLbl.Text = FormatNumber(kbytes) & " Kilobytes"
        MbytesLbl.Text = FormatNumber(mbytes) & " Megabytes"
        GbytesLbl.Text = FormatNumber(gbytes) & " Gigabytes"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
