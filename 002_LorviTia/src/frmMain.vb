' A single-window plain-text editor built around the txtPad TextBox: it opens, saves and prints
' files, searches the text, and keeps status-bar counters current. Two pieces of state shape the
' file commands. txtPad.Modified is the unsaved-changes flag that Close, New and Open check before
' discarding text. savedToFile with savedFilename decides whether Save writes straight to disk or
' goes through Save As. Toolbar buttons and context-menu items mostly forward to menu items
' through PerformClick, so each command's logic sits in one menu handler. Printing runs BeginPrint
' once and then PrintPage per page, and printedChars carries the position from page to page.
Imports System.IO

Public Class frmMain
    ''' <summary>
    ''' Set after a successful Save As or Open and cleared by New, so a document started with New
    ''' prompts for a name on its first Save.
    ''' </summary>
    Private savedToFile As Boolean = False
    ''' <summary>
    ''' Path of the last file opened or saved. New leaves it in place, but Save ignores it while
    ''' savedToFile is False. Printing also uses it to name the .prn file.
    ''' </summary>
    Private savedFilename As String = ""
    ''' <summary>
    ''' Holds the text the last Find asked for, and Find Next searches for this same value.
    ''' </summary>
    Public searchString As String = DBNull.Value.ToString()
    ''' <summary>
    ''' How many characters of the text the pages so far have printed.
    ''' </summary>
    Private printedChars As Integer

#Region "APPLICATION"
    ''' <summary>
    ''' The user's answer is stored in the form's own DialogResult property and compared below. Yes
    ''' saves through the Save menu item, so it follows the same direct-or-Save-As path as a manual
    ''' save.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Checks to see if the file has been saved to disk, if not we ask the user if they want to save it.  
        If txtPad.Modified Then
            DialogResult = MessageBox.Show("The document has been modified, do you want to save the changes?", _
                                                "  Document Modified", _
                                                MessageBoxButtons.YesNoCancel, _
                                                MessageBoxIcon.Question, _
                                                MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                msMnuSave.PerformClick()
                ' A cancelled Save As leaves the document modified, and the form open.
                e.Cancel = txtPad.Modified
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                ' No lets the close go ahead and discards the edits.
                Exit Sub
            Else
                ' Cancel, or dismissing the box, keeps the form and its text open.
                e.Cancel = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Starts the session unmodified, so the prompts in Close, New and Open appear only after the
    ''' user has edited something.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtPad.Modified = False
        savedToFile = False

        If My.Settings.showText = True Then

        End If
    End Sub
#End Region

#Region "Events"
    'Sets the cursor position in the statusbar.
    Private Sub txtPad_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPad.MouseClick

        ' SelectionStart is the zero-based index of the caret, while lines are shown from 1. A
        ' click before the first character reads "Cursor Position: 0" and "Current Line: 1".
        ssCursorPosition.Text = "Cursor Position: " & txtPad.SelectionStart
        ssCurrentLine.Text = "Current Line: " & (txtPad.GetLineFromCharIndex(txtPad.SelectionStart) + 1)
        
    End Sub

    'Shows the custom context menu.
    Private Sub txtPad_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPad.MouseUp
        ' The custom menu is shown only while the TextBox's shortcuts are off. That is the state
        ' tsMnuViewCustomRightClick sets when checked, and it also turns off the TextBox's
        ' built-in right-click menu.
        If txtPad.ShortcutsEnabled = False Then
            If e.Button = MouseButtons.Right Then
                cMnu.Show(txtPad, e.Location)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every edit, and also when New, Open or Delete replace the text, so all four counters
    ''' track the text as it is now.
    ''' </summary>
    Private Sub txtPad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPad.TextChanged
        ssCursorPosition.Text = "Cursor Position: " & txtPad.SelectionStart
        ssCurrentLine.Text = "Current Line: " & (txtPad.GetLineFromCharIndex(txtPad.SelectionStart) + 1)

        tsTotalLines.Text = "Total Lines: " & txtPad.Lines.Length
        ' TextLength counts every character of Text, so each line break adds its characters to the
        ' total.
        tsTotalCharacters.Text = "Total Characters: " & txtPad.TextLength
    End Sub

    Private Sub msMnuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuUndo.Click
        txtPad.Undo()
    End Sub

    Private Sub tsMnuCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuCut.Click
        txtPad.Cut()
    End Sub

    Private Sub tsMnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuCopy.Click
        txtPad.Copy()
    End Sub

    Private Sub tsMnuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuPaste.Click
        txtPad.Paste()
    End Sub

    ''' <summary>
    ''' The dialog opens on the current font and is owned by this form. Only its Font is copied
    ''' back, and Cancel leaves txtPad unchanged.
    ''' </summary>
    Private Sub tsBtnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnFont.Click
        Dim f As New FontDialog
        With f
            .Font = txtPad.Font
            .ShowColor = True
            .ShowEffects = True

            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                txtPad.Font = .Font
            End If
        End With
    End Sub

    Private Sub tsWordWrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If tsWordWrap.Checked = True Then
            txtPad.WordWrap = True
        Else
            txtPad.WordWrap = False
        End If
    End Sub

    Private Sub tsBtnCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnCut.Click
        txtPad.Cut()
    End Sub

    ''' <summary>
    ''' Writes directly only when a file was opened or saved this session. Otherwise the dialog in
    ''' Save As chooses the path.
    ''' </summary>
    Private Sub msMnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuSave.Click
        If savedToFile = True AndAlso savedFilename <> "" Then
            'Checks to see a file was opened, saved within this session 
            'in order to save the document without prompting the user for the file name.
            Dim f As New StreamWriter(savedFilename, False)
            f.Write(txtPad.Text)
            f.Flush()
            ' Clearing the flag after the write is what the Close, New and Open prompts test
            ' afterwards to see that the save happened.
            txtPad.Modified = False
            savedToFile = True

            f.Close()
            f.Dispose()
            f = Nothing
        Else
            'Prompts the user for the filename before saving the file.
            ' Save As clears Modified once it has written; a cancelled dialog leaves it set.
            msMnuSaveAs.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Writes the text to a file the user picks and makes that file the target of later plain
    ''' Saves. A cancelled dialog changes no state.
    ''' </summary>
    Private Sub msMnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuSaveAs.Click
        Dim SaveFile As New SaveFileDialog
        With SaveFile
            .Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"
            .Title = "Select the Path and File to save the Document."
            .DefaultExt = ".txt"
            ' With AddExtension off, the name is used exactly as typed, so DefaultExt is not
            ' appended to a bare name.
            .AddExtension = False

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim f As New StreamWriter(.FileName, False)
                f.Write(txtPad.Text)
                f.Flush()
                ' Recording the path here lets the next Save, for example Ctrl+S after editing,
                ' overwrite this file without asking again.
                savedToFile = True
                savedFilename = .FileName
                .Dispose()
                f.Close()
                f.Dispose()
                txtPad.Modified = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Handles three answers when there are unsaved edits. Yes saves first and then reopens, No
    ''' discards the edits and loads a file, and Cancel does nothing. With no unsaved edits it goes
    ''' straight to the file dialog.
    ''' </summary>
    Private Sub msMnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuOpen.Click
        If txtPad.Modified Then
            DialogResult = MessageBox.Show( _
                    "The document has changed since it was last saved. Do you want to save it now?", _
                    " Save Document?", _
                    MessageBoxButtons.YesNoCancel, _
                    MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                ' If the save was cancelled, Modified is still set, so the re-entry below is
                ' skipped and the current text stays.
                msMnuSave.PerformClick()
                ' Once saved, Open runs again on the unmodified document and shows its dialog.
                If Not txtPad.Modified Then msMnuOpen.PerformClick()
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                Dim OpenFile As New OpenFileDialog
                With OpenFile
                    .Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"
                    .Title = "Select the Path and File of the Document."
                    .DefaultExt = ".txt"
                    .AddExtension = False

                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The True argument lets a byte-order mark choose the encoding when the
                        ' file has one.
                        Dim f As New StreamReader(.FileName, True)
                        txtPad.Text = f.ReadToEnd
                        ' The freshly loaded text counts as unchanged, so closing right after Open
                        ' raises no prompt.
                        txtPad.Modified = False
                        ' The opened file becomes the Save target, so Save overwrites it in place.
                        savedToFile = True
                        savedFilename = .FileName
                        .Dispose()
                        f.Close()
                        f.Dispose()
                    End If
                End With
            End If
        Else
            ' savedToFile is set only once a file is opened, so a cancelled dialog keeps it.
            Dim OpenFile As New OpenFileDialog
            With OpenFile
                .Filter = "Text Files (*.doc, *.txt)|*.doc;*.txt|All Files (*.*)|*.*"
                .Title = "Select the Path and File of the Document."
                .DefaultExt = ".txt"
                .AddExtension = False

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim f As New StreamReader(.FileName, True)
                    txtPad.Text = f.ReadToEnd
                    txtPad.Modified = False
                    savedToFile = True
                    savedFilename = .FileName
                    .Dispose()
                    f.Close()
                    f.Dispose()
                End If
            End With
        End If
    End Sub

    Private Sub tsBtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnOpen.Click
        msMnuOpen.PerformClick()
    End Sub

    Private Sub tsBtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnSave.Click
        msMnuSave.PerformClick()
    End Sub

    Private Sub tsBtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnNew.Click
        msMnuNew.PerformClick()
    End Sub

    ''' <summary>
    ''' Follows the same three-way prompt as Open. A cancelled save leaves Modified set, so the
    ''' re-entry is skipped and the text is kept.
    ''' </summary>
    Private Sub msMnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuNew.Click
        If txtPad.Modified Then
            DialogResult = MessageBox.Show( _
                    "The document has changed since it was last saved. Do you want to save it now?", _
                    " Save Document?", _
                    MessageBoxButtons.YesNoCancel, _
                    MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button1)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                msMnuSave.PerformClick()
                ' Once saved, New runs again on the unmodified document and clears it.
                If Not txtPad.Modified Then msMnuNew.PerformClick()
            ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                txtPad.Clear()
                ' Clearing savedToFile makes the next Save ask for a new name instead of
                ' overwriting the previous file.
                savedToFile = False
            End If
        Else
            txtPad.Clear()
            savedToFile = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selection, or with no selection the single character after the caret, as the
    ''' Delete key would. At the very end of the text nothing happens.
    ''' </summary>
    Private Sub tsMnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuDelete.Click
        'Deletes the selected text in the txtPad.    
        Try
            Dim selLen As Integer = txtPad.SelectionLength
            Dim selPos As Integer

            If selLen > 0 Then
                ' Assigning Text moves the caret, so its position is kept here and put back after
                ' the rebuild.
                selPos = txtPad.SelectionStart
                ' SelectedText's length, as Mono's SelectionLength counts more per line break.
                txtPad.Text = txtPad.Text.Remove(txtPad.SelectionStart, txtPad.SelectedText.Length)
                txtPad.SelectionStart = selPos
            Else
                ' With no selection, one character is removed at the caret. In "abc" with the
                ' caret at 1, the text becomes "ac" and the caret stays at 1.
                selPos = txtPad.SelectionStart
                If selPos < txtPad.Text.Length Then
                    txtPad.Text = txtPad.Text.Remove(selPos, 1)
                    txtPad.SelectionStart = selPos
                End If
            End If

            selLen = 0

        Catch ex As System.Exception
            ' Any exception from the edit is shown to the user rather than propagating out of the
            ' click handler.
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tsBtnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnPaste.Click
        tsMnuPaste.PerformClick()
    End Sub

    Private Sub tsBtnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnUndo.Click
        msMnuUndo.PerformClick()
    End Sub

    Private Sub tsBtnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnCopy.Click
        tsMnuCopy.PerformClick()
    End Sub

    Private Sub msMnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuSelectAll.Click
        txtPad.SelectAll()
    End Sub

    Private Sub msMnuSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuSelectNone.Click
        txtPad.DeselectAll()
    End Sub

    ''' <summary>
    ''' Selects from a start index to an end index typed by the user, and the end suggestion is the
    ''' text length. InputBox returns strings, so the subtraction and Select rely on late-bound
    ''' numeric conversion. A start of 2 and end of 5 give a length of 3, selecting characters 2, 3
    ''' and 4.
    ''' </summary>
    Private Sub msMnuSelectAt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuSelectAt.Click
        Dim startPos As String = InputBox("Where do you want the selection to start?", " Selection Start", "0")
        Dim stopPos As String
        
        If IsNumeric(startPos) Then
            stopPos = InputBox("Where do you want the selection to end?", " Selection Stop", txtPad.TextLength)
            ' Both inputs are checked with IsNumeric before any arithmetic, so non-numeric input
            ' ends the command without a conversion error.
            If IsNumeric(stopPos) Then
                stopPos = stopPos - startPos
                txtPad.Select(startPos, stopPos)
            End If
        End If
    End Sub

    Private Sub msMnuFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuFont.Click
        tsBtnFont.PerformClick()
    End Sub

    ''' <summary>
    ''' The three casing items act as a radio group. Each one checks itself, unchecks the other two,
    ''' and sets txtPad's CharacterCasing to match.
    ''' </summary>
    Private Sub msMnuLowerCasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuLowerCasing.Click
        'Change the Casing to Lower Case.
        msMnuLowerCasing.Checked = True
        txtPad.CharacterCasing = CharacterCasing.Lower

        msMnuNormalCasing.Checked = False
        msMnuUpperCasing.Checked = False
    End Sub

    Private Sub msMnuNormalCasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuNormalCasing.Click
        'Change the text casing to normal.
        msMnuNormalCasing.Checked = True
        txtPad.CharacterCasing = CharacterCasing.Normal
        msMnuLowerCasing.Checked = False
        msMnuUpperCasing.Checked = False
    End Sub

    Private Sub msMnuUpperCasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuUpperCasing.Click
        'Change the Casing to Upper Case
        msMnuUpperCasing.Checked = True
        txtPad.CharacterCasing = CharacterCasing.Upper

        msMnuLowerCasing.Checked = False
        msMnuNormalCasing.Checked = False
    End Sub

    ''' <summary>
    ''' With AcceptsReturn off, Enter in the multiline box no longer inserts a line break.
    ''' </summary>
    Private Sub msMnuAllowEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuAllowEnter.Click
        If msMnuAllowEnter.Checked Then
            txtPad.AcceptsReturn = True
        Else
            txtPad.AcceptsReturn = False
        End If
    End Sub

    ''' <summary>
    ''' With AcceptsTab off, Tab moves focus to the next control instead of inserting a tab
    ''' character.
    ''' </summary>
    Private Sub msMnuAllowTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuAllowTab.Click
        If msMnuAllowTab.Checked Then
            txtPad.AcceptsTab = True
        Else
            txtPad.AcceptsTab = False
        End If
    End Sub

    ''' <summary>
    ''' Accepts 0 through Text.Length inclusive, and the upper end places the caret after the last
    ''' character. The prompt is pre-filled with the current caret position.
    ''' </summary>
    Private Sub tsMnuCharacterPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuCharacterPosition.Click
        Dim location As String = InputBox("Enter a value between 0 and " & txtPad.Text.Length & " to goto that character position.", _
                                                    " Select At", _
                                                    txtPad.SelectionStart)
        ' AndAlso stops at a failed IsNumeric, so a non-numeric entry is never converted for the
        ' range comparisons.
        If IsNumeric(location) AndAlso location >= 0 AndAlso location <= txtPad.Text.Length Then
            txtPad.SelectionStart = location
            txtPad.ScrollToCaret()
        End If
    End Sub

    ''' <summary>
    ''' Takes a one-based line number from 1 to the line count and moves the caret to that line's
    ''' first character.
    ''' </summary>
    Private Sub tsMnuLineNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuLineNumber.Click
        Dim position As String = InputBox("Enter a value between 1 and " & txtPad.Lines.Length & " to goto that position.", _
                                                " Select At", _
                                                txtPad.SelectionStart)
        If IsNumeric(position) AndAlso position <= txtPad.Lines.Length AndAlso position > 0 Then
            ' The entry is shifted to the zero-based index that GetFirstCharIndexFromLine expects,
            ' so an entry of 3 jumps to line index 2.
            txtPad.SelectionStart = txtPad.GetFirstCharIndexFromLine(CInt(position - 1))
            txtPad.ScrollToCaret()
        End If
    End Sub

    'Context Menu button events.
    Private Sub cMnuCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuCut.Click
        ' Context-menu items forward to the matching menu items, so right-click behaves exactly
        ' like the menus.
        tsMnuCut.PerformClick()
    End Sub

    Private Sub cMnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuCopy.Click
        tsMnuCopy.PerformClick()
    End Sub

    Private Sub cMnuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuPaste.Click
        tsMnuPaste.PerformClick()
    End Sub

    Private Sub cMnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuDelete.Click
        tsMnuDelete.PerformClick()
    End Sub

    Private Sub cMnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuSelectAll.Click
        msMnuSelectAll.PerformClick()
    End Sub

    Private Sub cMnuSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuSelectNone.Click
        msMnuSelectNone.PerformClick()
    End Sub

    Private Sub cMnuSelectAt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMnuSelectAt.Click
        msMnuSelectAt.PerformClick()
    End Sub

#End Region

#Region "PRINT"
    'Print Menu Items
    Private Sub tsMnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuPrint.Click
        'Controls the printing of the notepad
        Try
            ' The form's caption becomes the document name for the print job.
            pDocument.DocumentName = Me.Text
            pDLG.Document = pDocument
            ' Printing to a file writes beside the document under .prn, never over the document.
            pDocument.PrinterSettings.PrintFileName = Path.ChangeExtension(savedFilename, ".prn")

            ' Print raises BeginPrint once and then PrintPage until HasMorePages is False.
            If pDLG.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                pDocument.Print()
            Else
                MessageBox.Show("The printing task was canceled.", _
                                    " Print Canceled", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information)
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tsMnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuPrintPreview.Click
        ' Displayes the print preview options for notepad
        Try
            ' Preview renders through the same pDocument handlers as Print, so both produce the
            ' same pages.
            pPreview.Document = pDocument
            pPreview.StartPosition = FormStartPosition.CenterParent
            pPreview.ShowInTaskbar = True
            pPreview.Text = "TelviZa Notepad - Print Preview"
            ' Mono's preview keeps a controller that a Print left on the document and prints through
            ' it, and leaves its own there afterwards. So the document has none while previewing,
            ' and the one before is put back for a later Print to reach the printer.
            Dim controller As Drawing.Printing.PrintController = pDocument.PrintController
            pDocument.PrintController = Nothing
            ' ShowDialog is modal, so the controller below is restored only after the preview
            ' window closes.
            pPreview.ShowDialog(Me)
            pDocument.PrintController = controller

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tsMnuPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuPageSetup.Click
        ' Displays the pages setup diaglog box for notepad
        Try
            ' Page settings start fresh each time the dialog opens. The dialog is tied to
            ' pDocument, the document that Print and Preview both use.
            pSetup.PageSettings = New Drawing.Printing.PageSettings
            pSetup.Document = pDocument
            pSetup.ShowDialog(Me)

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub pDocument_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles pDocument.BeginPrint
        ' Each print and preview starts at the top of the text.
        printedChars = 0
    End Sub

    ''' <summary>
    ''' Draws one page of text from printedChars onward and advances it.
    ''' </summary>
    Private Sub pDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDocument.PrintPage
        'Start print functionality
        Try
            ' The ink follows the editor's text colour. The brush is released once the page is
            ' drawn.
            Dim p As New System.Drawing.SolidBrush(txtPad.ForeColor)
            Dim chars, lines As Integer
            ' A page holds the whole lines that fit inside its margins, from where the last page
            ' ended.
            e.Graphics.MeasureString(txtPad.Text.Substring(printedChars), txtPad.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, chars, lines)
            e.Graphics.DrawString(txtPad.Text.Substring(printedChars, chars), txtPad.Font, p, e.MarginBounds, StringFormat.GenericTypographic)
            p.Dispose()
            printedChars += chars
            ' The job ends once the whole text is drawn.
            e.HasMorePages = printedChars < txtPad.TextLength

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "EDIT"
    ''' <summary>
    ''' Asks for a search string, then selects its first occurrence from the start of the text.
    ''' IndexOf with a string argument compares case-sensitively by the current culture. With no
    ''' match, the selection is left as it was.
    ''' </summary>
    Private Sub msMnuFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuFind.Click
        Try
            searchString = InputBox("Type in the box what you want to search for.", " Type in Search String")
            Dim searchIndex As Integer
            Dim searchTxt As String = txtPad.Text

            searchIndex = searchTxt.IndexOf(searchString, 0)
            If searchIndex > -1 Then
                txtPad.SelectionStart = searchIndex
                txtPad.SelectionLength = searchString.Length

            End If

            ' Find Next is enabled unless the caret sits at the very end of the text.
            If txtPad.SelectionStart <> txtPad.Text.Length Then
                msMnuFindNext.Enabled = True
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Continues the search for the string stored by the last Find, starting after the current
    ''' selection start.
    ''' </summary>
    Private Sub msMnuFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuFindNext.Click
        Try
            Dim searchIndex As Integer
            Dim searchTxt As String = txtPad.Text

            ' Searching from one past the selection start skips the current match but still finds
            ' overlapping ones. In "aaa" with "aa", Find stops at 0 and Find Next at 1. With no
            ' further match the selection stays put. A caret at the very end searches from the end,
            ' as IndexOf throws for a start index past the text.
            searchIndex = searchTxt.IndexOf(searchString, Math.Min(txtPad.SelectionStart + 1, searchTxt.Length))
            If searchIndex > -1 Then
                txtPad.SelectionStart = searchIndex
                txtPad.SelectionLength = searchString.Length

            End If

            ' The same check as in Find keeps Find Next available while the caret is not at the
            ' end.
            If txtPad.SelectionStart <> txtPad.Text.Length Then
                msMnuFindNext.Enabled = True
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub msMnuDateTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuDateTime.Click
        ' Passing Me makes this form the owner, so the opened window stays above it and closes
        ' with it.
        frmDateTime.Show(Me)
    End Sub

    Private Sub mnuMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub msMnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuExit.Click
        Me.Close()
    End Sub

    Private Sub msMnuReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuReplace.Click
        ' Opened owned by this form, the same way as the date and time window.
        frmSearch.Show(Me)
    End Sub

#End Region

#Region "VIEW"
    ''' <summary>
    ''' Forwards to the Undo menu item, so every Undo entry point runs the same txtPad.Undo call.
    ''' </summary>
    Private Sub cmUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmUndo.Click
        msMnuUndo.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows or hides ss to match the item's checked state after the click.
    ''' </summary>
    Private Sub tsViewStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsViewStatusbar.Click
        If tsViewStatusbar.Checked Then
            ss.Show()
        Else
            ss.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides ts to match the item's checked state after the click.
    ''' </summary>
    Private Sub tsViewToolbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsViewToolbar.Click
        If tsViewToolbar.Checked Then
            ts.Show()
        Else
            ts.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The three alignment items act as a radio group. Alignment applies to the whole TextBox, not
    ''' to the selected text.
    ''' </summary>
    Private Sub msMnuLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuLeft.Click
        txtPad.TextAlign = HorizontalAlignment.Left
        msMnuLeft.Checked = True
        msMnuCenter.Checked = False
        msMnuRight.Checked = False
    End Sub

    Private Sub msMnuCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuCenter.Click
        txtPad.TextAlign = HorizontalAlignment.Center
        msMnuLeft.Checked = False
        msMnuCenter.Checked = True
        msMnuRight.Checked = False
    End Sub

    Private Sub msMnuRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msMnuRight.Click
        txtPad.TextAlign = HorizontalAlignment.Right
        msMnuLeft.Checked = False
        msMnuCenter.Checked = False
        msMnuRight.Checked = True
    End Sub

    Private Sub tsBtnTimeDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnTimeDate.Click
        msMnuDateTime.PerformClick()
    End Sub

    ''' <summary>
    ''' Checking the item turns the TextBox's shortcuts off. That lets txtPad_MouseUp show cMnu on
    ''' right-click in place of the built-in menu.
    ''' </summary>
    Private Sub tsMnuViewCustomRightClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMnuViewCustomRightClick.Click
        If tsMnuViewCustomRightClick.Checked Then
            txtPad.ShortcutsEnabled = False
        Else
            txtPad.ShortcutsEnabled = True
        End If
    End Sub

#End Region

#Region "OPTIONS"
    ''' <summary>
    ''' Copies the item's checked state onto WordWrap, so the menu check mark and the wrapping
    ''' always agree.
    ''' </summary>
    Private Sub tsWordWrap_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsWordWrap.Click
        If tsWordWrap.Checked = True Then
            txtPad.WordWrap = True
        Else
            txtPad.WordWrap = False
        End If
    End Sub

#End Region

#Region "HELP"
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modeless and without an owner, so the editor stays usable while it is open.
        About.Show()
    End Sub

#End Region

End Class
