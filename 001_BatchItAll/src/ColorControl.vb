''' <summary>
''' Builds a console color command from two picked palette digits and inserts it into the main
''' editor. Each of the two rows of sixteen buttons writes one hexadecimal digit, 0 to f, into its
''' own code box and tints the preview label so the user can see the pairing. Timer1 keeps ColorCode
''' in step with both code boxes. Button33 copies that command into frmMain's pad and closes the
''' picker, so nothing reaches the editor until it is clicked.
''' </summary>
Public Class ColorControl


    ''' <summary>
    ''' Foreground handlers: each stores one digit in ForeColorCode and sets the preview's ForeColor
    ''' to a System.Drawing color close to that console palette entry. Only the digit is used in the
    ''' command; the preview color is for display alone.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ForeColorCode.Text = "0"
        ColorPrev.ForeColor = Color.Black
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ForeColorCode.Text = "1"
        ColorPrev.ForeColor = Color.Blue
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ForeColorCode.Text = "2"
        ColorPrev.ForeColor = Color.Green
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ForeColorCode.Text = "3"
        ColorPrev.ForeColor = Color.Teal
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ForeColorCode.Text = "4"
        ColorPrev.ForeColor = Color.Brown
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ForeColorCode.Text = "5"
        ColorPrev.ForeColor = Color.Purple
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ForeColorCode.Text = "6"
        ColorPrev.ForeColor = Color.Olive
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ForeColorCode.Text = "7"
        ColorPrev.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Button numbers do not follow digit order from here on: Button16 gives 8 and the numbers
    ''' count down to Button9, which gives f. Go by the assigned digit, not the control name, when
    ''' editing.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ForeColorCode.Text = "8"
        ColorPrev.ForeColor = Color.Gray
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ForeColorCode.Text = "9"
        ColorPrev.ForeColor = Color.DodgerBlue
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ForeColorCode.Text = "a"
        ColorPrev.ForeColor = Color.Chartreuse
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ForeColorCode.Text = "b"
        ColorPrev.ForeColor = Color.Aquamarine
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ForeColorCode.Text = "c"
        ColorPrev.ForeColor = Color.Red
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ForeColorCode.Text = "d"
        ColorPrev.ForeColor = Color.DeepPink
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ForeColorCode.Text = "e"
        ColorPrev.ForeColor = Color.Yellow
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ForeColorCode.Text = "f"
        ColorPrev.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Background handlers use the same digit-to-color table as the foreground row. Button32 gives
    ''' 0 and the numbers count down to Button17, which gives f. They write BackColorCode and the
    ''' preview's BackColor instead.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        BackColorCode.Text = "0"
        ColorPrev.BackColor = Color.Black
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        BackColorCode.Text = "1"
        ColorPrev.BackColor = Color.Blue
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        BackColorCode.Text = "2"
        ColorPrev.BackColor = Color.Green
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        BackColorCode.Text = "3"
        ColorPrev.BackColor = Color.Teal
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        BackColorCode.Text = "4"
        ColorPrev.BackColor = Color.Brown
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        BackColorCode.Text = "5"
        ColorPrev.BackColor = Color.Purple
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        BackColorCode.Text = "6"
        ColorPrev.BackColor = Color.Olive
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        BackColorCode.Text = "7"
        ColorPrev.BackColor = Color.White
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        BackColorCode.Text = "8"
        ColorPrev.BackColor = Color.Gray
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        BackColorCode.Text = "9"
        ColorPrev.BackColor = Color.DodgerBlue
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        BackColorCode.Text = "a"
        ColorPrev.BackColor = Color.Chartreuse
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        BackColorCode.Text = "b"
        ColorPrev.BackColor = Color.Aquamarine
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        BackColorCode.Text = "c"
        ColorPrev.BackColor = Color.Red
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        BackColorCode.Text = "d"
        ColorPrev.BackColor = Color.DeepPink
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        BackColorCode.Text = "e"
        ColorPrev.BackColor = Color.Yellow
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        BackColorCode.Text = "f"
        ColorPrev.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Rebuilds the command on every tick instead of in each click handler, so a new pick shows in
    ''' ColorCode only after the next tick. The background digit goes first and the foreground digit
    ''' second, as the console color command expects. For example, background 1 and foreground e
    ''' give "color 1e". If a code box is empty, its digit is simply left out of the string.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ColorCode.Text = "color " & BackColorCode.Text & ForeColorCode.Text
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Assigning SelectedText replaces any selected text in the pad, or inserts at the caret
        ' when nothing is selected. frmMain is reached through Visual Basic's default form
        ' instance.
        frmMain.txtPad.SelectedText = ColorCode.Text
        ' Flags the pad as changed, so code that checks Modified treats the inserted command as an
        ' edit.
        frmMain.txtPad.Modified = True
        TimeSpan.FromSeconds(3)

        ' Closes the picker once the command is in the pad. Picking again means opening the form
        ' anew.
        Me.Close()
    End Sub
End Class
