''' <summary>
''' Find/replace dialog that works on the text box of the main form. Find Next searches forward from
''' cursorPosition, selects and scrolls to the match, and offers to restart from the top when
''' nothing more is found. Replace only overwrites a selection that already equals the search text.
''' Replace All walks the document from the start, replacing each match and showing a running count
''' in the title bar. All three share strCompare, and the text-change handlers enable the buttons
''' only when the boxes they need are filled.
''' </summary>
Public Class frmSearch
    ''' <summary>
    ''' Shared comparison mode for every search. Load overwrites this initial value with
    ''' CurrentCultureIgnoreCase, and the Match Case box later switches between Ordinal and
    ''' OrdinalIgnoreCase.
    ''' </summary>
    Private strCompare As StringComparison = StringComparison.OrdinalIgnoreCase
    ''' <summary>
    ''' Index where the next Find Next begins; it starts at 0, the top of the text.
    ''' </summary>
    Private cursorPosition As Integer
    ''' <summary>
    ''' Set by Cancel and tested by the Replace All loop, which can see it because that loop calls
    ''' DoEvents.
    ''' </summary>
    Private cancel As Boolean = False

#Region "Buttons"

    Private Sub btnFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindNext.Click
        Try
            ' IndexOf throws if the start index is past the end of the text. The editor text can
            ' shrink between clicks, so the search starts no later than its end.
            Dim foundTextIndex As Integer = frmMain.txtPad.Text.IndexOf(txtFind.Text, Math.Min(cursorPosition, frmMain.txtPad.TextLength), strCompare)

            If foundTextIndex <> (-1) Then
                frmMain.txtPad.Focus()
                frmMain.txtPad.Select(foundTextIndex, txtFind.TextLength)
                frmMain.txtPad.ScrollToCaret()
                ' Resuming one character past the match start lets the next search find later and
                ' overlapping matches, e.g. a hit at 10 makes the next search start at 11.
                cursorPosition = (frmMain.txtPad.SelectionStart + 1)
            Else
                DialogResult = MessageBox.Show("Search cannot find: """ & txtFind.Text & """ - Do you want to start the search from the beginning?", " Text not found", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If DialogResult = Windows.Forms.DialogResult.Yes Then
                    cursorPosition = 0
                    frmMain.txtPad.SelectionStart = 0
                    ' Re-runs this handler from index 0, so if the text is still absent the prompt
                    ' appears again until the user answers No.
                    btnFindNext.PerformClick()
                End If
            End If
            ' Keeps the stored start within the current text length.
            If (cursorPosition > frmMain.txtPad.TextLength) Then
                cursorPosition = frmMain.txtPad.TextLength
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplace.Click
        ' Replacing only when the selection matches the search text under the current comparison
        ' ties Replace to a prior Find Next selection.
        If (frmMain.txtPad.SelectedText.Length > 0) AndAlso (String.Equals(frmMain.txtPad.SelectedText, txtFind.Text, strCompare)) Then
            frmMain.txtPad.SelectedText = txtReplace.Text
            frmMain.txtPad.Focus()
        End If
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        Dim location, counter As Integer
        counter = 0
        ' After each SelectedText assignment the caret sits just after the inserted text, so the
        ' next IndexOf starts past it and a replacement containing the search text is not matched
        ' again.
        frmMain.txtPad.SelectionStart = 0
        Do
            ' Lets the form repaint and handle a Cancel click during a long run.
            My.Application.DoEvents()
            location = frmMain.txtPad.Text.IndexOf(txtFind.Text, frmMain.txtPad.SelectionStart, strCompare)
            If location <> (-1) Then
                frmMain.txtPad.Select(location, txtFind.TextLength)
                frmMain.txtPad.ScrollToCaret()
                frmMain.txtPad.SelectedText = txtReplace.Text
                counter += 1
                Me.Text = "Find/Search and Replace - Replaced: " & counter.ToString & " occurances"
            Else
                If counter = 0 Then
                    MessageBox.Show("Your doument doesn't appear to have any accurances of: " & txtFind.Text, " None Found", MessageBoxButtons.OK, MessageBoxIcon.None)
                Else
                    MessageBox.Show("Finished searching your document for: " & txtFind.Text & vbNewLine & vbNewLine & "Found and Replaced: " & counter.ToString & " accurances.", " Finished Replace All", MessageBoxButtons.OK, MessageBoxIcon.None)
                End If
            End If
        Loop Until location < 0 OrElse cancel = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancel = True
        Me.Close()
    End Sub

#End Region

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' VB treats Nothing as an empty string here, so Find Next stays off when there is no
        ' shared search string or the box already has text; otherwise the box is prefilled.
        If String.IsNullOrEmpty(frmMain.searchString) Or txtFind.Text <> Nothing Then
            btnFindNext.Enabled = False
        Else
            txtFind.Text = frmMain.searchString
            btnFindNext.Enabled = True
        End If
        ' Applies on every load, replacing the field's initial ordinal mode.
        strCompare = StringComparison.CurrentCultureIgnoreCase
    End Sub

    Private Sub txtFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        If String.IsNullOrEmpty(txtFind.Text) Then
            btnFindNext.Enabled = False
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
        Else
            btnFindNext.Enabled = True
            ' The replace buttons need both boxes to be non-empty.
            If txtReplace.Text <> Nothing Then
                btnReplace.Enabled = True
                btnReplaceAll.Enabled = True
            End If
        End If
    End Sub

    Private Sub txtReplace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReplace.TextChanged
        If String.IsNullOrEmpty(txtReplace.Text) Then
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
        Else
            If txtFind.Text <> Nothing Then
                btnReplace.Enabled = True
                btnReplaceAll.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns on suggestions from all system sources for both boxes, or turns them off.
    ''' </summary>
    Private Sub chkEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnable.CheckedChanged
        If chkEnable.Checked Then
            txtFind.AutoCompleteSource = AutoCompleteSource.AllSystemSources
            txtFind.AutoCompleteMode = AutoCompleteMode.Suggest
            txtReplace.AutoCompleteSource = AutoCompleteSource.AllSystemSources
            txtReplace.AutoCompleteMode = AutoCompleteMode.Suggest
        Else
            txtFind.AutoCompleteSource = AutoCompleteSource.None
            txtFind.AutoCompleteMode = AutoCompleteMode.None
            txtReplace.AutoCompleteSource = AutoCompleteSource.None
            txtReplace.AutoCompleteMode = AutoCompleteMode.None
        End If
    End Sub

    Private Sub chkMatchCase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMatchCase.CheckedChanged
        If chkMatchCase.Checked Then
            strCompare = StringComparison.Ordinal
        Else
            strCompare = StringComparison.OrdinalIgnoreCase
        End If
    End Sub
End Class
