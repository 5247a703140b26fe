Imports System.IO

''' <summary>
''' The batch-script editor's jobs, each through frmMain as the program's default instance joins
''' it and the menu item that opens each window.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Taken from the default-instance slot, so the asserts below read the same editor that the
    ''' opened windows change.
    ''' </summary>
    Private ReadOnly main As BatchItAll.frmMain = App.Forms.frmMain
    ''' <summary>
    ''' A new random folder under the temp path for each test, so files written by one test never
    ''' meet another's.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Said is emptied first, so each assert on it counts only this test's windows.
    ''' </summary>
    Public Sub New()
        Modal.Said.Clear()
        Directory.CreateDirectory(folder)
        main.Show()
    End Sub

    ''' <summary>
    ''' Setting each default instance to Nothing makes the next read build a new form, so no test
    ''' sees windows, text or a search string left by another.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        App.Forms.ColorControl = Nothing
        App.Forms.Converter = Nothing
        App.Forms.FileSize = Nothing
        App.Forms.TextPadInfo = Nothing
        App.Forms.frmDateTime = Nothing
        App.Forms.frmSearch = Nothing
        App.Forms.frmMain = Nothing
    End Sub

    <Fact>
    Public Sub StartOpensFrmMainWithTheEditorAndAMenuItemForEachWindow()
        ' Clears the instance the constructor showed, so Application.Run builds and shows a new
        ' frmMain as the program starts.
        Dispose()
        Dim seen As String = Nothing
        ' Run blocks in its message loop, so the checks run from a one-shot timer 200 ms after it
        ' starts; closing the form ends Run, so seen is set before the assert.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim shown As BatchItAll.frmMain = App.Forms.frmMain
                               ' The empty field between the two bars is searchString, whose
                               ' starting value, DBNull.Value.ToString(), is the empty string; the
                               ' menu texts follow in menu order.
                               seen = shown.Text & "|" & shown.txtPad.Multiline & "|" & shown.searchString & "|" & String.Join(",", shown.ms.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                               shown.Close()
                           End Sub
        t.Start()
        App.Application.Run(New String() {})
        Assert.Equal("BatchItAll|True||Color Picker,Converter,File Size,Document Information,Time/Date,Find/Replace", seen)
    End Sub

    <Fact>
    Public Sub ColorPickerInsertsTheCodeAtTheCaret()
        ' 9 characters, then CRLF, then "pause": Select(11, 0) puts the caret just before "pause".
        main.txtPad.Text = "@echo off" & vbCrLf & "pause"
        main.txtPad.Select(11, 0)
        main.msMnuColorPicker.PerformClick()
        Dim picker As BatchItAll.ColorControl = App.Forms.ColorControl
        Assert.True(picker.Visible)
        ' Two colour buttons; the asserts below expect a blue background, yellow text and the code
        ' "color 1e".
        picker.Button31.PerformClick()
        picker.Button10.PerformClick()
        ' The code label may update on a later message, so the loop is pumped until it reads
        ' "color 1e".
        Modal.WaitFor(Function() picker.ColorCode.Text = "color 1e")
        Assert.Equal("color 1e", picker.ColorCode.Text)
        Assert.Equal((Drawing.Color.Blue, Drawing.Color.Yellow), (picker.ColorPrev.BackColor, picker.ColorPrev.ForeColor))

        ' Inserts the code at caret 11 with no separator, giving "color 1epause", marks the editor
        ' modified and closes the picker.
        picker.Button33.PerformClick()
        Assert.Equal("@echo off" & vbCrLf & "color 1epause", main.txtPad.Text)
        Assert.True(main.txtPad.Modified)
        Assert.True(picker.IsDisposed)
    End Sub

    <Fact>
    Public Sub ConverterCopiesTheFileUnderTheChosenExtension()
        Dim script As String = Path.Combine(folder, "job.txt")
        File.WriteAllText(script, "echo converted")
        main.msMnuConverter.PerformClick()
        Dim converter As BatchItAll.Converter = App.Forms.Converter
        Assert.True(converter.Visible)
        ' Queued before the click: Modal types the path into the Open dialog that Button1 shows,
        ' then clicks Open.
        Modal.Answer("Open", script)
        converter.Button1.PerformClick()
        Assert.Equal(script, converter.TextBox1.Text)

        converter.ComboBox1.Text = ".bat"
        ' Two message boxes follow the conversion, each answered OK; the last one reports
        ' completion.
        Modal.Answer("OK")
        Modal.Answer("OK")
        converter.Button2.PerformClick()
        ' The copy keeps the folder and name and takes only the new extension: job.txt becomes
        ' job.bat, with the same content.
        Assert.Equal("echo converted", File.ReadAllText(Path.Combine(folder, "job.bat")))
        Assert.Equal("File Conversion Complete!", Modal.Said.Last)
        Assert.True(converter.IsDisposed)
    End Sub

    <Fact>
    Public Sub ConverterWithNoTypeOrNoFileSaysSoAndCopiesNothing()
        Dim script As String = Path.Combine(folder, "job.txt")
        File.WriteAllText(script, "echo")
        main.msMnuConverter.PerformClick()
        Dim converter As BatchItAll.Converter = App.Forms.Converter
        converter.TextBox1.Text = script
        Modal.Answer("OK")
        converter.Button2.PerformClick()
        ' With no type chosen only this message shows, no file is written, and the converter stays
        ' open for another try.
        Assert.Equal({"No file type selected"}, Modal.Said)
        Assert.Equal({script}, Directory.GetFiles(folder))
        Assert.False(converter.IsDisposed)

        ' A file that is not there is reported, and the program goes on.
        converter.TextBox1.Text = Path.Combine(folder, "missing.txt")
        converter.ComboBox1.Text = ".bat"
        Modal.Answer("OK")
        converter.Button2.PerformClick()
        ' The message for a missing source names the file, and nothing is written to the folder.
        Assert.Contains("missing.txt", Modal.Said.Last)
        Assert.Equal({script}, Directory.GetFiles(folder))
    End Sub

    <Fact>
    Public Sub FileSizeShowsEachUnitOfTheText()
        main.txtPad.Text = New String("x"c, 2500)
        main.msMnuFileSize.PerformClick()
        Dim size As BatchItAll.FileSize = App.Forms.FileSize
        ' 2500 characters give 2500 × 8 = 20000 bits and 2500 / 1000 = 2.5 KB, 0.0025 MB,
        ' 0.0000025 GB, so units step by 1000; the expected strings go through FormatNumber, so
        ' they round under the same culture as the labels.
        Assert.Equal({FormatNumber(20000) & " Bits", FormatNumber(2500) & " Bytes", FormatNumber(2.5) & " Kilobytes", FormatNumber(0.0025) & " Megabytes", FormatNumber(0.0000025) & " Gigabytes"},
                     {size.BitsLbl.Text, size.BytesLbl.Text, size.KbytesLbl.Text, size.MbytesLbl.Text, size.GbytesLbl.Text})
        size.Button1.PerformClick()
        Assert.True(size.IsDisposed)
    End Sub

    <Fact>
    Public Sub DocumentInformationShowsTitleSizeDirectoryAndComputer()
        main.txtPad.Text = "echo hello world"
        main.msMnuDocumentInfo.PerformClick()
        Dim info As BatchItAll.TextPadInfo = App.Forms.TextPadInfo
        ' With no file saved the name box holds the program's title, and the size is the 16
        ' characters of "echo hello world".
        Assert.Equal("BatchItAll", info.FileNameBox.Text)
        Assert.Equal("16 :Bytes", info.FileSizeLbl.Text)
        ' The directory shown is the process's current directory, and the computer text starts
        ' with the OS name and includes its version.
        Assert.Equal(CurDir(), info.ProgDirectoryBox.Text)
        Assert.StartsWith(App.Computer.Info.OSFullName, info.CompInfo.Text)
        Assert.Contains(App.Computer.Info.OSVersion, info.CompInfo.Text)
    End Sub

    <Fact>
    Public Sub DocumentInformationStepsUpItsUnitPastEachThousand()
        Dim shown As New List(Of String)
        ' 999 stays in bytes, 1000 shows as 1 Kbs and 1000000 as 1 Mbs, so the unit steps at each
        ' 1000, not 1024.
        For Each length As Integer In {999, 1000, 1000000}
            main.txtPad.Text = New String("x"c, length)
            main.msMnuDocumentInfo.PerformClick()
            shown.Add(App.Forms.TextPadInfo.FileSizeLbl.Text)
            ' Cleared each pass, so the next click builds a new window that reads the new length.
            App.Forms.TextPadInfo = Nothing
        Next
        Assert.Equal({"999 :Bytes", "1 :Kbs", "1 :Mbs"}, shown)
    End Sub

    <Fact>
    Public Sub TimeDateAppendsToThisProgramsEditor()
        main.txtPad.Text = "echo"
        main.msMnuDateTime.PerformClick()
        Dim dates As BatchItAll.frmDateTime = App.Forms.frmDateTime
        dates.lstFormats.SelectedIndex = 1
        dates.btnSelect.PerformClick()
        ' The chosen format is appended after a space, and the window closes after the selection.
        Assert.Equal("echo " & dates.lstFormats.Items(1).ToString, main.txtPad.Text)
        Assert.True(dates.IsDisposed)
    End Sub

    <Fact>
    Public Sub FindAndReplaceWorkOnThisProgramsEditor()
        main.txtPad.Text = "set a=1" & vbCrLf & "set b=2"
        ' Set before the click, as frmSearch reads it into txtFind when it opens.
        main.searchString = "SET"
        main.msMnuReplace.PerformClick()
        Dim search As BatchItAll.frmSearch = App.Forms.frmSearch
        Assert.True(search.Visible)
        Assert.Equal("SET", search.txtFind.Text)
        search.btnFindNext.PerformClick()
        ' "SET" matches "set" at 0, so Find Next here ignores case.
        Assert.Equal((0, 3), (main.txtPad.SelectionStart, main.txtPad.SelectionLength))

        search.txtReplace.Text = "setx"
        Modal.Answer("OK")
        search.btnReplaceAll.PerformClick()
        Assert.Equal("setx a=1" & vbCrLf & "setx b=2", main.txtPad.Text)
        ' Both lines are replaced, and one message box reports the count, which also goes into the
        ' window's title.
        Assert.EndsWith("Found and Replaced: 2 accurances.", Modal.Said.Single)
        Assert.Equal("Find/Search and Replace - Replaced: 2 occurances", search.Text)

        ' Find Next after the text shrank below the last match searches to its end, with no error.
        search.btnFindNext.PerformClick()
        ' Shorter than the last match position, so the next search has to start no later than the
        ' text's end.
        main.txtPad.Text = "set"
        search.btnFindNext.PerformClick()
        Assert.StartsWith("Search cannot find", Modal.Said.Last)
    End Sub
End Class
