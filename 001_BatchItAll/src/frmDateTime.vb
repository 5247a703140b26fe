Public Class frmDateTime

    Private Sub frmDateTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rebuilt from whole fields of one reading of the clock, so fractions of a second are
        ' dropped and every format shows whole seconds.
        Dim clock As Date = Now
        Dim currentDate As Date = New Date(clock.Year, clock.Month, clock.Day, clock.Hour, clock.Minute, clock.Second)
        ' Uses the current culture, and the times stay fixed at load.
        Me.lstFormats.Items.AddRange(currentDate.GetDateTimeFormats)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Me.lstFormats.SelectedItem Is Nothing Then Exit Sub

        'Insert the selected string
        frmMain.txtPad.AppendText(" " + Me.lstFormats.SelectedItem.ToString)

        If Me.chkCloseSelect.Checked = True Then Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub lstFormats_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstFormats.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter and double-click go through Select, so the close-after-select setting still
            ' applies.
            Me.btnSelect.PerformClick()
        End If
    End Sub

    Private Sub lstFormats_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFormats.MouseDoubleClick
        Me.btnSelect.PerformClick()
    End Sub
End Class
