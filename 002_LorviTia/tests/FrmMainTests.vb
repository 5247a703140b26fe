Imports System.IO
Imports System.Reflection

''' <summary>
''' The notepad's jobs, each through frmMain as the program's default instance joins it.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' The default instance, so windows such as About and frmSearch work with the same form the
    ''' test fills.
    ''' </summary>
    Private ReadOnly main As LorviTia.frmMain = App.Forms.frmMain
    ''' <summary>
    ''' A fresh folder per test for the files it saves and opens.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Said is emptied first, so counts of prompts below cover only this test.
    ''' </summary>
    Public Sub New()
        Modal.Said.Clear()
        Directory.CreateDirectory(folder)
        main.Show()
    End Sub

    ''' <summary>
    ''' Clearing each default instance makes the next read build a new form, so no test inherits
    ''' open windows, text or options.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        App.Forms.About = Nothing
        App.Forms.frmDateTime = Nothing
        App.Forms.frmSearch = Nothing
        App.Forms.frmMain = Nothing
    End Sub

    ''' <summary>
    ''' Assigning Text clears the TextBox's Modified flag, so it is set again to make the document
    ''' look typed and bring up the save prompts.
    ''' </summary>
    Private Sub Type(ByVal text As String)
        main.txtPad.Text = text
        main.txtPad.Modified = True
    End Sub

    <Fact>
    Public Sub StartOpensFrmMainAndTheStatusBarCountsTheText()
        ' Clears the constructor's instance so Application.Run starts the program with a new
        ' frmMain.
        Dispose()
        Dim seen As New List(Of String)
        ' Run blocks in the message loop until the form closes, so the checks run from a one-shot
        ' timer inside it.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim shown As LorviTia.frmMain = App.Forms.frmMain
                               seen.Add(shown.ms.Visible & " " & shown.ts.Visible & " " & shown.ss.Visible)
                               shown.txtPad.AppendText("ab")
                               ' The current line is read after "ab" and again, as seen(3), after
                               ' a new line is added.
                               seen.Add(shown.ssCurrentLine.Text)
                               shown.txtPad.AppendText(vbCrLf & "c")
                               ' The status bar items in order: cursor position, current line,
                               ' total lines, total characters; "ab", CRLF and "c" make 5
                               ' characters on 2 lines with the caret at the end, 5.
                               seen.AddRange(shown.ss.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                               ' Marked unchanged so closing asks nothing and Run returns.
                               shown.txtPad.Modified = False
                               shown.Close()
                           End Sub
        t.Start()
        App.Application.Run(New String() {})
        Assert.Equal("True True True", seen(0))
        ' Mono numbers lines from one where .NET numbers them from zero, so the line is compared
        ' with the one before it.
        Assert.Equal(CInt(seen(1).Split(" "c).Last) + 1, CInt(seen(3).Split(" "c).Last))
        Assert.Equal({"Cursor Position: 5", "Total Lines: 2", "Total Characters: 5"}, {seen(2), seen(4), seen(5)})
    End Sub

    <Fact>
    Public Sub FilesAreWrittenAndReadThroughTheToolbar()
        Dim saved As String = Path.Combine(folder, "saved.txt")
        Dim other As String = Path.Combine(folder, "other.txt")
        File.WriteAllText(other, "from disk")
        Type("to disk")

        ' No file yet, so Save shows a Save dialog, which Modal fills with the path; writing the
        ' file clears Modified.
        Modal.Answer("Save", saved)
        main.tsBtnSave.PerformClick()
        Assert.Equal("to disk", File.ReadAllText(saved))
        Assert.False(main.txtPad.Modified)

        ' Open loads the file and makes it the document's file.
        Modal.Answer("Open", other)
        main.tsBtnOpen.PerformClick()
        Assert.Equal("from disk", main.txtPad.Text)

        main.txtPad.AppendText(" and more")
        ' No answer is queued, yet the file is written: Save goes back to the opened file without
        ' a dialog.
        main.tsBtnSave.PerformClick()
        Assert.Equal("from disk and more", File.ReadAllText(other))

        ' New empties the editor and drops the kept file, as the steps below show.
        main.tsBtnNew.PerformClick()
        Assert.Equal("", main.txtPad.Text)

        ' After New, a closed Open dialog leaves Save to ask for a file, not to write the last one.
        main.tsBtnOpen.PerformClick()
        Type("new text")
        ' No answer is queued, so the Save dialog that opens is closed and other.txt keeps its
        ' text.
        main.tsBtnSave.PerformClick()
        Assert.Equal("from disk and more", File.ReadAllText(other))
    End Sub

    <Fact>
    Public Sub NewAndOpenAskToSaveAModifiedDocument()
        Dim saved As String = Path.Combine(folder, "saved.txt")
        Dim other As String = Path.Combine(folder, "other.txt")
        File.WriteAllText(other, "other")
        Type("draft")

        ' Cancel on the save prompt stops New and keeps the text.
        Modal.Answer("Cancel")
        main.msMnuNew.PerformClick()
        Assert.Equal("draft", main.txtPad.Text)

        ' Yes saves through a Save dialog, then New empties the editor.
        Modal.Answer("Yes")
        Modal.Answer("Save", saved)
        main.msMnuNew.PerformClick()
        Assert.Equal("draft", File.ReadAllText(saved))
        Assert.Equal("", main.txtPad.Text)

        Dim second As String = Path.Combine(folder, "second.txt")
        Type("draft two")
        Modal.Answer("Yes")
        Modal.Answer("Save", second)
        ' Open saves first, then shows its Open dialog, whose title Modal records; with no answer
        ' queued that dialog is closed.
        main.msMnuOpen.PerformClick()
        Assert.Equal("draft two", File.ReadAllText(second))
        Assert.Equal("Select the Path and File of the Document.", Modal.Said.Last)

        Type("dropped")
        ' No discards the edit and goes on to the Open dialog.
        Modal.Answer("No")
        Modal.Answer("Open", other)
        main.msMnuOpen.PerformClick()
        Assert.Equal("other", main.txtPad.Text)

        Type("dropped")
        Modal.Answer("No")
        main.msMnuNew.PerformClick()
        Assert.Equal("", main.txtPad.Text)
        ' Five save prompts: Cancel, Yes, Yes, No, No; New and Open both ask with "The document
        ' has changed".
        Assert.Equal(5, Modal.Said.Where(Function(s) s.StartsWith("The document has changed")).Count())
    End Sub

    <Fact>
    Public Sub ClosingAModifiedDocumentAsksAndExitGoesThroughIt()
        Dim saved As String = Path.Combine(folder, "saved.txt")
        ' Yes, then a closed Save As dialog, keeps the window and the edits.
        Type("kept")
        Modal.Answer("Yes")
        main.msMnuExit.PerformClick()
        Assert.False(main.IsDisposed)
        Assert.True(main.txtPad.Modified)

        Modal.Answer("Save", saved)
        ' This gives the document a file, so the later Yes on exit saves there without a dialog.
        main.msMnuSave.PerformClick()

        Type("kept twice")
        ' Cancel on the close prompt keeps the window open.
        Modal.Answer("Cancel")
        main.msMnuExit.PerformClick()
        Assert.False(main.IsDisposed)

        Modal.Answer("Yes")
        main.msMnuExit.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.Equal("kept twice", File.ReadAllText(saved))
        ' Closing asks with wording other than New and Open, once for each of the three exits
        ' tried.
        Assert.Equal(3, Modal.Said.Where(Function(s) s.StartsWith("The document has been modified")).Count())

        ' Reading the slot after the first window was disposed gives a new frmMain.
        Dim second As LorviTia.frmMain = App.Forms.frmMain
        second.Show()
        second.txtPad.Text = "lost"
        second.txtPad.Modified = True
        ' No closes a modified window without saving, so the file keeps the last saved text.
        Modal.Answer("No")
        second.Close()
        Assert.True(second.IsDisposed)
        Assert.Equal("kept twice", File.ReadAllText(saved))
    End Sub

    <Fact>
    Public Sub PrintPreviewPageSetupAndPrintUseTheText()
        Dim pages As New List(Of String)
        ' Each drawn page adds the editor's text, so the list counts pages and shows what each
        ' draw read.
        AddHandler main.pDocument.PrintPage, Sub(s, e) pages.Add(main.txtPad.Text)
        ' The test expects the printer to write its PDF files into this folder; files already
        ' there are set aside so only new jobs count.
        Dim pdfs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(pdfs)
        Dim before As String() = Directory.GetFiles(pdfs, "*.pdf")
        ' In digits, as pdftotext reads "fi", "fl" and "ff" back as ligatures.
        Dim stamp As String = "Printed " & Now.Ticks
        ' Longer than a page, with the stamp on its last line.
        Dim text As String = String.Concat(Enumerable.Repeat("line" & vbCrLf, 100)) & "End " & stamp
        Type(text)

        ' Nothing closes the preview window once it shows; the 101 lines span pages, and the
        ' assert expects exactly two draws.
        Modal.Answer(Nothing)
        main.tsMnuPrintPreview.PerformClick()
        Modal.WaitFor(Function() pages.Count > 1)
        Assert.Equal({text, text}, pages)

        ' The bottom margin before setup; "10" goes into the dialog's first editable field, and
        ' the assert only needs the bottom margin to differ afterwards.
        Dim bottom As Integer = main.pDocument.DefaultPageSettings.Margins.Bottom
        Modal.Answer("OK", "10")
        main.tsMnuPageSetup.PerformClick()
        Assert.NotEqual(bottom, main.pDocument.DefaultPageSettings.Margins.Bottom)

        ' OK on the Print dialog; the wait polls up to 60 seconds for a new PDF whose text holds
        ' the stamp from the last line, which shows every page reached the printer.
        Modal.Answer("OK")
        main.tsMnuPrint.PerformClick()
        Dim printed As String = Nothing
        Modal.WaitFor(Function()
                          Dim pdf As String = Directory.GetFiles(pdfs, "*.pdf").Except(before).FirstOrDefault()
                          If pdf Is Nothing Then Return False
                          printed = PdfText(pdf)
                          Return printed.Contains("End " & stamp)
                      End Function, 60)
        Assert.Contains("End " & stamp, printed)

        ' A preview after a Print draws the text without printing it, and a Print after that
        ' still reaches the printer. CUPS takes jobs in turn, so a job from the preview would
        ' land before the last one.
        Type(stamp & " previewed")
        Modal.Answer(Nothing)
        main.tsMnuPrintPreview.PerformClick()
        Modal.WaitFor(Function() pages.Last.EndsWith("previewed"))
        Assert.Equal(stamp & " previewed", pages.Last)
        Type(stamp & " printed again")
        Modal.Answer("OK")
        main.tsMnuPrint.PerformClick()
        Modal.WaitFor(Function() Directory.GetFiles(pdfs, "*.pdf").Except(before).Any(Function(pdf) PdfText(pdf).Contains("printed again")), 60)
        ' Exactly two new PDFs, one per Print, so the previews sent nothing to the printer.
        Assert.Equal(2, Directory.GetFiles(pdfs, "*.pdf").Except(before).Count())
    End Sub

    ''' <summary>
    ''' Runs pdftotext with "-" as the output, so the text comes on standard output, read to its end
    ''' before waiting for exit.
    ''' </summary>
    Private Shared Function PdfText(ByVal pdf As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim text As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text
    End Function

    <Fact>
    Public Sub EditingCutsCopiesPastesDeletesAndUndoes()
        Type("hello world")
        ' Characters 0 to 5, "hello ", are cut, leaving "world", and Paste at the caret, now 0,
        ' puts them back.
        main.txtPad.Select(0, 6)
        main.tsMnuCut.PerformClick()
        Assert.Equal("world", main.txtPad.Text)
        main.tsBtnPaste.PerformClick()
        Assert.Equal("hello world", main.txtPad.Text)

        ' "hello" is copied and pasted at 11, the end of the text.
        main.txtPad.Select(0, 5)
        main.cMnuCopy.PerformClick()
        main.txtPad.Select(11, 0)
        main.tsMnuPaste.PerformClick()
        Assert.Equal("hello worldhello", main.txtPad.Text)

        main.txtPad.Select(0, 6)
        main.tsBtnCut.PerformClick()
        ' Undo reverses the cut, so the text is as before.
        main.tsBtnUndo.PerformClick()
        Assert.Equal("hello worldhello", main.txtPad.Text)

        ' Select(5, 6) covers " world", leaving "hellohello".
        main.txtPad.Select(5, 6)
        main.cMnuDelete.PerformClick()
        Assert.Equal("hellohello", main.txtPad.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectionOrTheCharacterRightOfTheCaret()
        Type("abcdef")
        ' Select(1, 3) is "bcd"; deleting it leaves the caret at 1.
        main.txtPad.Select(1, 3)
        main.tsMnuDelete.PerformClick()
        Assert.Equal("aef", main.txtPad.Text)
        Assert.Equal(1, main.txtPad.SelectionStart)

        ' With no selection, Delete takes the character right of the caret: "e" in "aef".
        main.txtPad.Select(1, 0)
        main.tsMnuDelete.PerformClick()
        Assert.Equal("af", main.txtPad.Text)

        ' A caret at 2, the end of "af", has nothing on its right and nothing changes.
        main.txtPad.Select(2, 0)
        main.tsMnuDelete.PerformClick()
        Assert.Equal("af", main.txtPad.Text)

        Type("ab" & vbCrLf & "cd")
        main.msMnuSelectAll.PerformClick()
        main.tsMnuDelete.PerformClick()
        Assert.Equal("", main.txtPad.Text)
        ' No message box shows at any step.
        Assert.Empty(Modal.Said)
    End Sub

    <Fact>
    Public Sub FindSelectsTheMatchAndFindNextTheNextOne()
        Type("one two one two")
        ' The Find input box gets "two"; the first match in "one two one two" is at 4, the next at
        ' 12.
        Modal.Answer("OK", "two")
        main.msMnuFind.PerformClick()
        Assert.Equal((4, 3), (main.txtPad.SelectionStart, main.txtPad.SelectionLength))

        main.msMnuFindNext.PerformClick()
        Assert.Equal((12, 3), (main.txtPad.SelectionStart, main.txtPad.SelectionLength))

        ' With no further match the selection stays where it is.
        main.msMnuFindNext.PerformClick()
        Assert.Equal((12, 3), (main.txtPad.SelectionStart, main.txtPad.SelectionLength))

        ' A caret at the very end finds nothing more, with no error.
        main.txtPad.Select(main.txtPad.TextLength, 0)
        main.msMnuFindNext.PerformClick()
        ' The only window in Said is Find's input box, so Find Next shows nothing when it finds
        ' nothing.
        Assert.Single(Modal.Said)
    End Sub

    <Fact>
    Public Sub ReplaceFindsReplacesAndCountsInFrmSearch()
        Type("Cat cat CAT dog")
        main.msMnuReplace.PerformClick()
        Dim search As LorviTia.frmSearch = App.Forms.frmSearch
        Assert.True(search.Visible)
        search.txtFind.Text = "cat"
        ' Matching ignores case by default: the first click selects "Cat" at 0, the second "cat"
        ' at 4.
        search.btnFindNext.PerformClick()
        search.btnFindNext.PerformClick()
        Assert.Equal((4, 3), (main.txtPad.SelectionStart, main.txtPad.SelectionLength))

        search.txtReplace.Text = "dog"
        ' Replace swaps the selected match for the text in txtReplace.
        search.btnReplace.PerformClick()
        Assert.Equal("Cat dog CAT dog", main.txtPad.Text)

        ' With Match Case, no "cat" is left, so Replace All reports nothing found and leaves the
        ' title unchanged.
        search.chkMatchCase.Checked = True
        Modal.Answer("OK")
        search.btnReplaceAll.PerformClick()
        Assert.Equal("Cat dog CAT dog", main.txtPad.Text)
        Assert.Equal("Find/Search and Replace", search.Text)
        search.chkMatchCase.Checked = False
        Modal.Answer("OK")
        ' Without it "Cat" and "CAT" match: 2 replacements, reported and added to the title.
        search.btnReplaceAll.PerformClick()
        Assert.Equal("dog dog dog dog", main.txtPad.Text)
        Assert.StartsWith("Your doument doesn't appear", Modal.Said(0))
        Assert.EndsWith("Found and Replaced: 2 accurances.", Modal.Said(1))
        Assert.Equal("Find/Search and Replace - Replaced: 2 occurances", search.Text)

        ' chkEnable turns on suggestion autocomplete for the find box.
        search.chkEnable.Checked = True
        Assert.Equal(AutoCompleteMode.Suggest, search.txtFind.AutoCompleteMode)
        search.btnCancel.PerformClick()
        Assert.True(search.IsDisposed)
    End Sub

    <Fact>
    Public Sub FindNextAtTheEndAsksToStartAgain()
        Type("ab ab")
        main.msMnuReplace.PerformClick()
        Dim search As LorviTia.frmSearch = App.Forms.frmSearch
        search.txtFind.Text = "ab"
        search.btnFindNext.PerformClick()
        ' Matches at 0 and 3; the third click finds no more and asks to start again, and No leaves
        ' the selection at 3.
        search.btnFindNext.PerformClick()
        Modal.Answer("No")
        search.btnFindNext.PerformClick()
        Assert.Equal(3, main.txtPad.SelectionStart)

        ' A text shortened below the last match is searched to its end, with no error.
        Type("ab")
        search.btnFindNext.PerformClick()
        Assert.StartsWith("Search cannot find", Modal.Said.Last)

        ' Yes starts again from the top and selects the match at 0.
        Modal.Answer("Yes")
        search.btnFindNext.PerformClick()
        Assert.Equal(0, main.txtPad.SelectionStart)
        Assert.All(Modal.Said, Sub(s) Assert.StartsWith("Search cannot find: ""ab""", s))

        ' Replace leaves a selection alone that no longer matches the find text.
        main.txtPad.Select(1, 1)
        ' "b" is selected, which is not "ab".
        search.txtReplace.Text = "x"
        search.btnReplace.PerformClick()
        Assert.Equal("ab", main.txtPad.Text)
    End Sub

    <Fact>
    Public Sub GoToAndSelectPutTheCaretWhereTheUserTyped()
        ' Lines of 5, 6 and 5 characters joined by CRLF.
        Type("first" & vbCrLf & "second" & vbCrLf & "third")
        Modal.Answer("OK", "3")
        main.tsMnuCharacterPosition.PerformClick()
        ' Character position 3 is used as is.
        Assert.Equal(3, main.txtPad.SelectionStart)

        Modal.Answer("OK", "2")
        main.tsMnuLineNumber.PerformClick()
        Assert.Equal(7, main.txtPad.SelectionStart)

        Modal.Answer("OK", "2")
        Modal.Answer("OK", "5")
        main.cMnuSelectAt.PerformClick()
        ' Two input boxes, start 2 then 5: the selection runs from 2 to 5, length 3.
        Assert.Equal((2, 3), (main.txtPad.SelectionStart, main.txtPad.SelectionLength))

        main.cMnuSelectAll.PerformClick()
        Assert.Equal(main.txtPad.Text, main.txtPad.SelectedText)
        main.msMnuSelectNone.PerformClick()
        Assert.Equal(0, main.txtPad.SelectionLength)
    End Sub

    <Fact>
    Public Sub GoToIgnoresPositionsOutsideTheText()
        ' Six characters: a, b, CR, LF, c, d; caret at 1.
        Type("ab" & vbCrLf & "cd")
        main.txtPad.Select(1, 0)
        Modal.Answer("OK", "7")
        main.tsMnuCharacterPosition.PerformClick()
        Modal.Answer("OK", "0")
        main.tsMnuLineNumber.PerformClick()
        Modal.Answer("OK", "3")
        main.tsMnuLineNumber.PerformClick()
        Assert.Equal(1, main.txtPad.SelectionStart)

        ' Position 6, equal to the length, is accepted and puts the caret at the end.
        Modal.Answer("OK", "6")
        main.tsMnuCharacterPosition.PerformClick()
        Assert.Equal(6, main.txtPad.SelectionStart)
    End Sub

    <Fact>
    Public Sub TimeDateAppendsTheChosenFormatOfNow()
        Type("at")
        main.tsBtnTimeDate.PerformClick()
        Dim dates As LorviTia.frmDateTime = App.Forms.frmDateTime
        Assert.True(dates.Visible)
        ' The last format includes the current year.
        Assert.Contains(Now.Year.ToString, dates.lstFormats.Items.Cast(Of String).Last)

        ' Unchecked, the window stays open after inserting; the format goes after a space.
        dates.chkCloseSelect.Checked = False
        dates.lstFormats.SelectedIndex = 0
        dates.btnSelect.PerformClick()
        Assert.Equal("at " & dates.lstFormats.Items(0).ToString, main.txtPad.Text)
        Assert.True(dates.Visible)

        ' Checked, inserting also closes the window.
        dates.chkCloseSelect.Checked = True
        dates.btnSelect.PerformClick()
        Assert.True(dates.IsDisposed)
    End Sub

    <Fact>
    Public Sub ViewShowsAndHidesItsParts()
        ' Each item toggles its bar, so two clicks on each restore both.
        main.tsViewStatusbar.PerformClick()
        main.tsViewToolbar.PerformClick()
        Assert.False(main.ss.Visible Or main.ts.Visible)
        main.tsViewStatusbar.PerformClick()
        main.tsViewToolbar.PerformClick()
        Assert.True(main.ss.Visible And main.ts.Visible)

        Dim rightClick As New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)
        ' OnMouseUp is protected, so it is called by reflection to raise MouseUp as a right click
        ' would.
        Dim mouseUp As MethodInfo = GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance)
        mouseUp.Invoke(main.txtPad, {rightClick})
        Assert.True(main.cMnu.Visible)
        main.cMnu.Close()

        ' This turns on the TextBox's own shortcuts, and the custom menu no longer opens on a
        ' right click.
        main.tsMnuViewCustomRightClick.PerformClick()
        Assert.True(main.txtPad.ShortcutsEnabled)
        mouseUp.Invoke(main.txtPad, {rightClick})
        Assert.False(main.cMnu.Visible)
    End Sub

    <Fact>
    Public Sub FormatChangesCasingAlignmentAndFont()
        ' The casing items act as a group: choosing one unchecks the others.
        main.msMnuUpperCasing.PerformClick()
        Assert.Equal(CharacterCasing.Upper, main.txtPad.CharacterCasing)
        Assert.False(main.msMnuNormalCasing.Checked)
        main.msMnuLowerCasing.PerformClick()
        Assert.Equal(CharacterCasing.Lower, main.txtPad.CharacterCasing)

        ' The alignment items work the same way: Center unchecks Left and Right.
        main.msMnuRight.PerformClick()
        Assert.Equal(HorizontalAlignment.Right, main.txtPad.TextAlign)
        main.msMnuCenter.PerformClick()
        Assert.Equal(HorizontalAlignment.Center, main.txtPad.TextAlign)
        Assert.False(main.msMnuLeft.Checked Or main.msMnuRight.Checked)

        ' "20" goes into the Font dialog's first editable field before OK.
        Modal.Answer("OK", "20")
        main.msMnuFont.PerformClick()
        Assert.Equal(20.0F, main.txtPad.Font.Size)
    End Sub

    <Fact>
    Public Sub OptionsToggleEnterTabAndWordWrap()
        ' Each option starts on and one click turns it off; a second click on Word Wrap turns it
        ' back on.
        main.msMnuAllowEnter.PerformClick()
        main.msMnuAllowTab.PerformClick()
        main.tsWordWrap.PerformClick()
        Assert.False(main.txtPad.AcceptsReturn Or main.txtPad.AcceptsTab Or main.txtPad.WordWrap)
        main.tsWordWrap.PerformClick()
        Assert.True(main.txtPad.WordWrap)
    End Sub

    <Fact>
    Public Sub AboutOpensWithTheProgramsName()
        ' About takes its name label from the main window's title.
        main.AboutToolStripMenuItem.PerformClick()
        Dim about As LorviTia.About = App.Forms.About
        Assert.True(about.Visible)
        Assert.Equal(main.Text, about.lblName.Text)
        Assert.NotNull(about.picLogo.Image)
    End Sub

    <Fact>
    Public Sub MinimizeAndExitAnUnchangedDocument()
        ' Minimizing needs a window manager on the display, as a desktop has.
        main.mnuMinimize.PerformClick()
        ' The state changes on a later message, so the loop is pumped until it does.
        Modal.WaitFor(Function() main.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, main.WindowState)
        ' An unchanged document exits with no prompt, so Said stays empty.
        main.msMnuExit.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.Empty(Modal.Said)
    End Sub
End Class
