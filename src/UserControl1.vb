''' <summary>
''' Holds one verb's four forms as a quiz row. The constructor stores the expected answers, hides
''' the forms selected in mainMenuFrame (optionally as one # per letter) and fills in the rest as
''' already solved. Each form has its own accept button, give-up button, focus handler and Enter-key
''' handler, and these share per-form Done flags and tries counters. The accept and give-up handlers
''' update examFrame.answered, examFrame.score and txtScore using point values read from
''' mainMenuFrame at click time. Enter runs the matching accept handler before moving focus with TAB
''' keystrokes, and addBank adds forms to the combo boxes' drop-down lists.
''' </summary>
Public Class UserControl1

    Public Sub New(ByRef verbForms As SortedList)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        answers(1) = CStr(verbForms(1))
        ' verbForms is read by key, so it must hold entries keyed 1 to 4. answers is sized 0 to 4
        ' and slot 0 is never used, which keeps each slot number equal to its form's key.
        answers(2) = CStr(verbForms(2))
        answers(3) = CStr(verbForms(3))
        answers(4) = CStr(verbForms(4))

        ' A checked form is one the user must supply. An unchecked form is shown filled in and its
        ' Done flag is set, so its accept, give-up and Enter handlers change nothing for it. Only
        ' the first box is also given a white background here.
        If mainMenuFrame.chkForm1.Checked Then
            If mainMenuFrame.chkLetters.Checked Then
                ' With the letters option on, the box starts with one # per character of the
                ' answer as a length hint; for example, a five-letter answer shows #####.
                For Each letter As Char In answers(1)
                    cbxPresSimp.Text = cbxPresSimp.Text + "#"
                Next
            End If
        Else
            cbxPresSimp.Text = answers(1)
            cbxPresSimp.BackColor = Color.White
            presentDone = True
        End If

        If mainMenuFrame.chkForm2.Checked Then
            If mainMenuFrame.chkLetters.Checked Then
                For Each letter As Char In answers(2)
                    cbxPastSimp.Text = cbxPastSimp.Text + "#"
                Next
            End If
        Else
            cbxPastSimp.Text = answers(2)
            pastDone = True
        End If

        If mainMenuFrame.chkForm3.Checked Then
            If mainMenuFrame.chkLetters.Checked Then
                For Each letter As Char In answers(3)
                    cbxPerfect.Text = cbxPerfect.Text + "#"
                Next
            End If
        Else
            cbxPerfect.Text = answers(3)
            perfectDone = True
        End If

        If mainMenuFrame.chkForm4.Checked Then
            If mainMenuFrame.chkLetters.Checked Then
                For Each letter As Char In answers(4)
                    cbxProg.Text = cbxProg.Text + "#"
                Next
            End If
        Else
            cbxProg.Text = answers(4)
            progDone = True
        End If
    End Sub

    ''' <summary>
    ''' Expected answers in slots 1 to 4, one per combo box. The accept handlers compare against
    ''' them and the give-up handlers display them.
    ''' </summary>
    Private answers(4) As String
    ''' <summary>
    ''' Per-form Done flags. Once a flag is True, that form's accept and give-up handlers return
    ''' without touching score or answered, so each form is scored at most once.
    ''' </summary>
    Private presentDone As Boolean = False
    Private pastDone As Boolean = False
    Private perfectDone As Boolean = False
    Private progDone As Boolean = False
    Private allDone As Boolean = False
    ''' <summary>
    ''' Field initializers run before the constructor body, so each counter, and startTries, takes
    ''' numTries once, when the row is created.
    ''' </summary>
    Private presentTries As Integer = CInt(mainMenuFrame.numTries.Value)
    Private pastTries As Integer = CInt(mainMenuFrame.numTries.Value)
    Private perfectTries As Integer = CInt(mainMenuFrame.numTries.Value)
    Private progTries As Integer = CInt(mainMenuFrame.numTries.Value)
    ''' <summary>
    ''' startTries never changes after creation, so a tries counter that still equals it means the
    ''' form has had no wrong attempt yet. The handlers use this to add the form to
    ''' examFrame.answered only once.
    ''' </summary>
    Private startTries As Integer = CInt(mainMenuFrame.numTries.Value)

    Private Sub btnPastAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPastAccept.Click
        'check if the user's choice is equal to the verb form

        If Not pastDone Then
            ' Counts the slot as answered only on its first attempt, while its tries counter still
            ' equals startTries; later attempts and give-ups do not count again.
            If pastTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If

            ' String.Equals is an ordinal, case-sensitive comparison, so text that differs only in
            ' case or in surrounding spaces counts as wrong.
            If cbxPastSimp.Text.Equals(answers(2)) Then
                'turn background green, add to score
                cbxPastSimp.BackColor = Color.LightGreen
                ' Point values are read from mainMenuFrame's numeric controls at the moment of the
                ' click and are not stored with the row.
                examFrame.score = CInt(examFrame.score + mainMenuFrame.numRight.Value)
                examFrame.txtScore.Text = CStr(examFrame.score)
                playWave("ding.wav")
                pastDone = True
            Else
                'change bkgr color to red, subtract from score 
                cbxPastSimp.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 117, 152))
                ' Each wrong attempt costs a try but no points; the numWrong penalty is applied
                ' once, when the counter reaches zero. With numTries at 3, three wrong answers
                ' take the counter 3, 2, 1, 0, add one to answered on the first, and subtract
                ' numWrong only on the third.
                pastTries = pastTries - 1   'decrement tries
                playWave("chord.wav")
                If pastTries = 0 Then
                    examFrame.score = CInt(examFrame.score - mainMenuFrame.numWrong.Value)
                    examFrame.txtScore.Text = CStr(examFrame.score)
                    pastDone = True
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as btnPastAccept_Click, applied to the first box, answers(1) and presentTries.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        If Not presentDone Then
            If presentTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            If cbxPresSimp.Text.Equals(answers(1)) Then
                'turn background green, add to score
                cbxPresSimp.BackColor = Color.LightGreen
                examFrame.score = CInt(examFrame.score + mainMenuFrame.numRight.Value)
                examFrame.txtScore.Text = CStr(examFrame.score)
                playWave("ding.wav")
                presentDone = True
            Else
                'change bkgr color to red, subtract from score 
                cbxPresSimp.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 117, 152))
                presentTries = presentTries - 1   'decrement tries
                playWave("chord.wav")
                If presentTries = 0 Then
                    examFrame.score = CInt(examFrame.score - mainMenuFrame.numWrong.Value)
                    examFrame.txtScore.Text = CStr(examFrame.score)
                    presentDone = True
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as btnPastAccept_Click, applied to the third box, answers(3) and perfectTries.
    ''' </summary>
    Private Sub btnPerfectAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerfectAccept.Click
        If Not perfectDone Then
            If perfectTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            If cbxPerfect.Text.Equals(answers(3)) Then
                'turn background green, add to score
                cbxPerfect.BackColor = Color.LightGreen
                examFrame.score = CInt(examFrame.score + mainMenuFrame.numRight.Value)
                examFrame.txtScore.Text = CStr(examFrame.score)
                playWave("ding.wav")
                perfectDone = True
            Else
                'change bkgr color to red, subtract from score 
                cbxPerfect.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 117, 152))
                perfectTries = perfectTries - 1   'decrement tries
                playWave("chord.wav")
                If perfectTries = 0 Then
                    examFrame.score = CInt(examFrame.score - mainMenuFrame.numWrong.Value)
                    examFrame.txtScore.Text = CStr(examFrame.score)
                    perfectDone = True
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as btnPastAccept_Click, applied to the fourth box, answers(4) and progTries.
    ''' </summary>
    Private Sub btnProgAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgAccept.Click
        If Not progDone Then
            If progTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            If cbxProg.Text.Equals(answers(4)) Then
                'turn background green, add to score
                cbxProg.BackColor = Color.LightGreen
                examFrame.score = CInt(examFrame.score + mainMenuFrame.numRight.Value)
                examFrame.txtScore.Text = CStr(examFrame.score)
                playWave("ding.wav")
                progDone = True
            Else
                'change bkgr color to red, subtract from score 
                cbxProg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 117, 152))
                progTries = progTries - 1   'decrement tries
                playWave("chord.wav")
                If progTries = 0 Then
                    examFrame.score = CInt(examFrame.score - mainMenuFrame.numWrong.Value)
                    examFrame.txtScore.Text = CStr(examFrame.score)
                    progDone = True
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Giving up shows the expected answer in yellow and subtracts numGiveUp. Wrong attempts made
    ''' before giving up cost no numWrong, since that penalty comes only when tries reach zero. A
    ''' form already finished by running out of tries cannot be given up.
    ''' </summary>
    Private Sub btnGiveup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiveup.Click
        If Not presentDone Then
            ' Counts the form as answered only if no earlier wrong attempt has already done so.
            If presentTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            cbxPresSimp.Text = answers(1) 'display the answer
            cbxPresSimp.BackColor = Color.Yellow    'turn yellow
            examFrame.score = CInt(examFrame.score - mainMenuFrame.numGiveUp.Value)
            examFrame.txtScore.Text = CStr(examFrame.score)
            presentDone = True
        End If
    End Sub

    ''' <summary>
    ''' Same as btnGiveup_Click, for the second box and answers(2).
    ''' </summary>
    Private Sub btnPastGiveup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPastGiveup.Click
        If Not pastDone Then
            If pastTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            cbxPastSimp.Text = answers(2) 'display the answer
            cbxPastSimp.BackColor = Color.Yellow    'turn yellow
            examFrame.score = CInt(examFrame.score - mainMenuFrame.numGiveUp.Value)
            examFrame.txtScore.Text = CStr(examFrame.score)
            pastDone = True
        End If
    End Sub

    ''' <summary>
    ''' Same as btnGiveup_Click, for the third box and answers(3).
    ''' </summary>
    Private Sub btnPerfectGiveup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerfectGiveup.Click
        If Not perfectDone Then
            If perfectTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            cbxPerfect.Text = answers(3) 'display the answer
            cbxPerfect.BackColor = Color.Yellow    'turn yellow
            examFrame.score = CInt(examFrame.score - mainMenuFrame.numGiveUp.Value)
            examFrame.txtScore.Text = CStr(examFrame.score)
            perfectDone = True
        End If
    End Sub

    ''' <summary>
    ''' Same as btnGiveup_Click, for the fourth box and answers(4).
    ''' </summary>
    Private Sub btnProgGiveup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgGiveup.Click
        If Not progDone Then
            If progTries = startTries Then
                examFrame.answered = examFrame.answered + 1
            End If
            cbxProg.Text = answers(4) 'display the answer
            cbxProg.BackColor = Color.Yellow    'turn yellow
            examFrame.score = CInt(examFrame.score - mainMenuFrame.numGiveUp.Value)
            examFrame.txtScore.Text = CStr(examFrame.score)
            progDone = True
        End If
    End Sub


    ''' <summary>
    ''' On entering a box, examFrame's tries display switches to that form's remaining tries. The
    ''' accept handlers do not refresh it, so it changes only on the next focus change.
    ''' </summary>
    Private Sub presentFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxPresSimp.Enter
        examFrame.txtTries.Text = CStr(presentTries)
    End Sub

    Private Sub pastFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxPastSimp.Enter
        examFrame.txtTries.Text = CStr(pastTries)
    End Sub

    Private Sub perfectFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxPerfect.Enter
        examFrame.txtTries.Text = CStr(perfectTries)
    End Sub

    Private Sub progFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxProg.Enter
        examFrame.txtTries.Text = CStr(progTries)
    End Sub

    ''' <summary>
    ''' Pressing Enter in the second box accepts its text as if its button were clicked, then moves
    ''' focus with TAB keystrokes toward the next form the user must fill in. The accept handler is
    ''' called even for a finished form, and its Done guard makes that call do nothing.
    ''' </summary>
    Private Sub past_enter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbxPastSimp.KeyPress
        ' Keys.Enter is 13, so this matches the carriage-return character that KeyPress delivers
        ' for Enter.
        If e.KeyChar.Equals(Chr(Keys.Enter)) Then
            btnPastAccept_Click(sender, e)
            ' The branches test the later forms in order (third, fourth, then wrapping to the
            ' first), and each TAB count depends on the tab order of the controls. When none of
            ' those is checked, the fallback sends 12. Reordering controls changes where each
            ' count lands.
            If mainMenuFrame.chkForm3.Checked = True Then
                SendKeys.Send("{TAB}")
            ElseIf mainMenuFrame.chkForm4.Checked = True Then
                SendKeys.Send("{TAB 2}")
            ElseIf mainMenuFrame.chkForm1.Checked = True Then
                SendKeys.Send("{TAB 11}")
            Else
                SendKeys.Send("{TAB 12}")
            End If
            ' Marks the keystroke handled so the Enter character is not passed on to the combo
            ' box.
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Enter in the first box tries the second, third, then fourth form, sending 1, 2 or 3 TABs,
    ''' and falls back to 12.
    ''' </summary>
    Private Sub present_enter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbxPresSimp.KeyPress
        If e.KeyChar.Equals(Chr(Keys.Enter)) Then
            btnAccept_Click(sender, e)
            If mainMenuFrame.chkForm2.Checked = True Then
                SendKeys.Send("{TAB}")
            ElseIf mainMenuFrame.chkForm3.Checked = True Then
                SendKeys.Send("{TAB 2}")
            ElseIf mainMenuFrame.chkForm4.Checked = True Then
                SendKeys.Send("{TAB 3}")
            Else
                SendKeys.Send("{TAB 12}")
            End If
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in the third box tries the fourth form, then wraps to the first and second, sending 1,
    ''' 10 or 11 TABs, and falls back to 12.
    ''' </summary>
    Private Sub perfect_enter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbxPerfect.KeyPress
        If e.KeyChar.Equals(Chr(Keys.Enter)) Then
            btnPerfectAccept_Click(sender, e)
            If mainMenuFrame.chkForm4.Checked = True Then
                SendKeys.Send("{TAB}")
            ElseIf mainMenuFrame.chkForm1.Checked = True Then
                SendKeys.Send("{TAB 10}")
            ElseIf mainMenuFrame.chkForm2.Checked = True Then
                SendKeys.Send("{TAB 11}")
            Else
                SendKeys.Send("{TAB 12}")
            End If
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in the fourth box wraps to the first, second, then third form, sending 9, 10 or 11
    ''' TABs, and falls back to 12.
    ''' </summary>
    Private Sub progressive_enter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbxProg.KeyPress
        If e.KeyChar.Equals(Chr(Keys.Enter)) Then
            btnProgAccept_Click(sender, e)
            If mainMenuFrame.chkForm1.Checked Then
                SendKeys.Send("{TAB 9}")
            ElseIf mainMenuFrame.chkForm2.Checked = True Then
                SendKeys.Send("{TAB 10}")
            ElseIf mainMenuFrame.chkForm3.Checked Then
                SendKeys.Send("{TAB 11}")
            Else
                SendKeys.Send("{TAB 12}")
            End If
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each call appends one entry to each box's drop-down list, form 1 to the first box and so on.
    ''' Nothing prevents duplicates. The lists are separate from answers, so adding items never
    ''' changes what counts as correct.
    ''' </summary>
    Public Sub addBank(ByRef verbForms As SortedList)
        cbxPresSimp.Items.Add(verbForms.Item(1))
        cbxPastSimp.Items.Add(verbForms.Item(2))
        cbxPerfect.Items.Add(verbForms.Item(3))
        cbxProg.Items.Add(verbForms.Item(4))

    End Sub

End Class
