Imports System.Collections.Generic
Imports System.Reflection

''' <summary>
''' Answers the modal windows (message boxes, input boxes, file, font and print dialogs) that a
''' form opens, from a timer on the test's own thread, the way a user would: it types the text
''' into the window's first editable field (or picks it in a list) and clicks the named button.
''' A window with no answer queued is closed, so a test fails rather than hangs on it. What each
''' window said is kept in Said.
''' </summary>
Public Module Modal
    Public ReadOnly Said As New List(Of String)
    Private ReadOnly answers As New Queue(Of String())
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents ticker As New Timer With {.Interval = 100, .Enabled = True}

    ''' <summary>
    ''' Queues the answer to the next modal window: the button to click, or Nothing to close it.
    ''' </summary>
    Public Sub Answer(ByVal button As String, Optional ByVal text As String = Nothing)
        answers.Enqueue(New String() {button, text})
        ' Restarted, so the window has a whole interval to show before it is answered.
        ticker.Stop()
        ticker.Start()
    End Sub

    Private Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) (New Control() {c}).Concat(AllControls(c)))
    End Function

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        ' A window shown again, as the same print preview is, takes the next answer.
        answered.RemoveWhere(Function(f) Not f.Visible)
        Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
        If dialog Is Nothing Then Return
        answered.Add(dialog)
        Dim a As String() = If(answers.Count = 0, New String() {Nothing, Nothing}, answers.Dequeue())
        Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Said.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
        If a(1) IsNot Nothing Then
            Dim field As Control = AllControls(dialog).First(Function(c) TypeOf c Is TextBox OrElse TypeOf c Is ListBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
            If TypeOf field Is ListBox Then
                CType(field, ListBox).SelectedItem = a(1)
            Else
                field.Text = a(1)
            End If
        End If
        If a(0) Is Nothing Then
            dialog.Close()
        Else
            AllControls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = a(0)).PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Runs the message loop until the condition holds, for what happens on later messages.
    ''' </summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
