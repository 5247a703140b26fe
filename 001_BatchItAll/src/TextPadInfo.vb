''' <summary>
''' Shows details of the main text pad and the machine. Field initializers capture the pad's text
''' length, the current directory, and memory, culture and OS values when the form is constructed.
''' The Load handler then writes them into its controls, scaling the length to the largest fitting
''' unit.
''' </summary>
Public Class TextPadInfo
    Private directory = CurDir()
    Private compmem = My.Computer.Info.AvailablePhysicalMemory.ToString
    Private compvirmem = My.Computer.Info.AvailableVirtualMemory.ToString
    Private compuic = My.Computer.Info.InstalledUICulture.ToString
    Private composname = My.Computer.Info.OSFullName
    Private compplat = My.Computer.Info.OSPlatform
    Private composver = My.Computer.Info.OSVersion
    Private comptotmem = My.Computer.Info.TotalPhysicalMemory.ToString
    Private comptotvirmem = My.Computer.Info.TotalVirtualMemory.ToString

    Private txtpadsize = frmMain.txtPad.TextLength
    ''' <summary>
    ''' The divisors are powers of 1000, not 1024, and "/" yields a Double, so 2500 characters shows
    ''' "2.5 :Kbs".
    ''' </summary>
    Private txtpadsizekb = frmMain.txtPad.TextLength / 1000
    Private txtpadsizemb = frmMain.txtPad.TextLength / 1000000
    Private txtpadsizegb = frmMain.txtPad.TextLength / 1000000000


    Private Sub TextPadInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileNameBox.Text = frmMain.Text
        FileSizeLbl.Text = txtpadsize & " :Bytes"
        ' Checks go from largest to smallest unit, so the first match wins; under 1000 the byte
        ' text set above stays.
        If txtpadsize > 999999999 Then
            FileSizeLbl.Text = txtpadsizegb & " :Gbs"
        ElseIf txtpadsize > 999999 Then
            FileSizeLbl.Text = txtpadsizemb & " :Mbs"
        ElseIf txtpadsize > 999 Then
            FileSizeLbl.Text = txtpadsizekb & " :Kbs"
        End If
        ProgDirectoryBox.Text = directory

        CompInfo.Text = composname & vbCrLf & composver & vbCrLf & compplat _
        & vbCrLf & compuic _
        & vbCrLf & vbCrLf _
        & compmem _
        & vbCrLf & compvirmem _
        & vbCrLf & comptotvirmem _
        & vbCrLf & comptotmem

    End Sub

End Class
