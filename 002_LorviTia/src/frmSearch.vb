''' <summary>
''' A find-and-replace dialog that works on the text box of the main form: it looks for the Find
''' text, selects each match, and replaces one match or all of them. Find Next remembers where the
''' next search starts in cursorPosition, and Replace acts only on a selection that matches, which
''' is usually the one Find Next just made. Every search uses the comparison held in strCompare,
''' which is set at load and by the Match Case box. Replace All can be stopped through the shared
''' cancel flag set by Cancel.
''' </summary>
Public Class frmSearch

    ''' <summary>
    ''' Load replaces this default with a culture-aware, case-insensitive comparison; only toggling
    ''' Match Case switches to the ordinal modes.
    ''' </summary>
    Private strCompare As StringComparison = StringComparison.OrdinalIgnoreCase
    ''' <summary>
    ''' Set one past the start of the last match, so overlapping matches are found: in "aaa", "aa"
    ''' is found at 0, then at 1.
    ''' </summary>
    Private cursorPosition As Integer
    ''' <summary>
    ''' Read by the Replace All loop, which stops once Cancel sets it.
    ''' </summary>
    Dim cancel As Boolean = False

    Private Sub btnFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindNext.Click
        Try
            ' The text can have shrunk since the last click, so the search starts no later than
            ' its end.
            Dim intStart As Integer = frmMain.txtPad.Text.IndexOf(txtFind.Text, Math.Min(cursorPosition, frmMain.txtPad.TextLength), strCompare)
            If Not (intStart = -1) Then
                frmMain.txtPad.Focus()
                frmMain.txtPad.Select(intStart, txtFind.TextLength)
                frmMain.txtPad.ScrollToCaret()
                ' Taking SelectionStart instead of intStart gives the same value, because Select
                ' has just placed the selection there.
                cursorPosition = (frmMain.txtPad.SelectionStart + 1)
            Else
                Me.DialogResult = MessageBox.Show("Search cannot find: """ + txtFind.Text + """ - Do you want to start the search from the beginning?", " Text not found", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If (Me.DialogResult = Windows.Forms.DialogResult.Yes) Then
                    cursorPosition = 0
                    frmMain.txtPad.SelectionStart = 0
                    ' The click runs again from the top of the text; if there is still no match,
                    ' the question is asked again until the user answers No.
                    btnFindNext.PerformClick()
                End If
            End If
            ' After a match at the very end, SelectionStart + 1 can point past the text, so it is
            ' pulled back to the length.
            If (cursorPosition > frmMain.txtPad.TextLength) Then
                cursorPosition = frmMain.txtPad.TextLength
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplace.Click
        If (frmMain.txtPad.SelectedText.Length > 0) Then
            ' The selection must equal the Find text under the current comparison, so an unrelated
            ' selection is never overwritten.
            If String.Equals(frmMain.txtPad.SelectedText, txtFind.Text, strCompare) Then
                frmMain.txtPad.SelectedText = txtReplace.Text
                frmMain.txtPad.Focus()
            End If
        End If
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        Dim intIndex As Integer
        Dim i As Integer = 0
        frmMain.txtPad.SelectionStart = 0
        Do
            ' Lets a Cancel click be handled while the loop runs.
            My.Application.DoEvents()
            ' After a replacement the caret sits at the end of the new text, so the search resumes
            ' after it: replacing "a" with "aa" in "ab" leaves the caret at 2 and cannot match the
            ' inserted text again.
            intIndex = frmMain.txtPad.Text.IndexOf(txtFind.Text, frmMain.txtPad.SelectionStart, strCompare)
            If Not (intIndex = -1) Then
                frmMain.txtPad.Select(intIndex, txtFind.TextLength)
                frmMain.txtPad.ScrollToCaret()
                frmMain.txtPad.SelectedText = txtReplace.Text
                i += 1
                Me.Text = "Find/Search and Replace" + " - Replaced: " + i.ToString + " occurances"
            Else
                If (i = 0) Then
                    MessageBox.Show("Your doument doesn't appear to have any accurances of: " + txtFind.Text, " None Found", MessageBoxButtons.OK, MessageBoxIcon.None)
                Else
                    ' Here i equals the number of replacements made, because it is only
                    ' incremented after each replacement.
                    MessageBox.Show("Finished searching your document for: " + txtFind.Text + vbNewLine + vbNewLine + "Found and Replaced: " + i.ToString + " accurances.", " Finished Replace All", MessageBoxButtons.OK, MessageBoxIcon.None)
                End If
            End If
        Loop While ((intIndex >= 0) AndAlso (cancel <> True))
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        cancel = True
        Me.Close()
    End Sub

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Find is prefilled from the main form only when it is empty; in Visual Basic comparing
        ' with Nothing is the same as comparing with an empty string.
        If (Not String.IsNullOrEmpty(frmMain.searchString) And txtFind.Text = Nothing) = True Then
            txtFind.Text = frmMain.searchString
            btnFindNext.Enabled = True
        Else
            btnFindNext.Enabled = False
        End If
        strCompare = StringComparison.CurrentCultureIgnoreCase
    End Sub

    Private Sub txtFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        If (String.IsNullOrEmpty(txtFind.Text)) Then
            btnFindNext.Enabled = False
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
        Else
            btnFindNext.Enabled = True
            ' Replace and Replace All need both fields filled, so an empty replacement keeps them
            ' disabled.
            If Not txtReplace.Text = Nothing Then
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
            If Not txtFind.Text = Nothing Then
                btnReplace.Enabled = True
                btnReplaceAll.Enabled = True
            End If
        End If
    End Sub

    Private Sub chkEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnable.CheckedChanged
        If chkEnable.Checked = True Then
            ' Suggestions come from all system sources, such as file names and URL history.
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
        If (chkMatchCase.Checked) Then
            strCompare = StringComparison.Ordinal
        Else
            strCompare = StringComparison.OrdinalIgnoreCase
        End If
    End Sub
End Class
