''' <summary>
''' Runs exams on the first verbs of group 3 and checks how UserControl1 rows show forms, score
''' answers, count tries, offer a verb bank and end on time. The menu's options are set before
''' examOn presses Start. examOn then collects the rows that startExam placed on examFrame.
''' </summary>
Public Class ExamTests

    ''' <summary>
    ''' Ticks the first verbs of group 3 (bring, buy, ...) and starts the exam on them.
    ''' </summary>
    Private Function examOn(ByVal menu As Irregular_Verbs.MainMenu, ByVal verbs As Integer) As List(Of UserControl1)
        menu.cbxGroup.SelectedItem = "3"
        ' Unticks everything from index verbs on, which leaves the first verbs items ticked.
        For i As Integer = verbs To menu.chklstVerbs.Items.Count - 1
            menu.chklstVerbs.SetItemChecked(i, False)
        Next
        menu.btnStart.PerformClick()
        ' The rows come back in the order startExam added them, one for each ticked verb.
        Return examFrame.Controls.OfType(Of UserControl1)().ToList()
    End Function

    <Fact>
    Public Sub StartExamOpensARowForEachTickedVerb()
        Dim menu = startProgram()
        menu.chkLetters.Checked = True
        menu.chkTime.Checked = False
        ' With 2 verbs ticked, the rows are bring and buy, so rows(1) is buy.
        Dim rows As List(Of UserControl1) = examOn(menu, 2)
        Assert.True(examFrame.Visible)
        Assert.Equal(2, rows.Count)
        ' Present Simple is not asked, so it shows its answer; the asked forms show a # a letter.
        Assert.Equal("buy", rows(1).cbxPresSimp.Text)
        ' bought has six letters, so the hint is "######".
        Assert.Equal("######", rows(1).cbxPastSimp.Text)
        Assert.Equal("0", examFrame.txtScore.Text)
        ' Without a time limit the exam runs until its window is closed.
        Assert.False(examFrame.tmrTime.Enabled)
    End Sub

    <Fact>
    Public Sub AcceptAndGiveUpScoreByTheOptions()
        Dim menu = startProgram()
        ' Right 2, wrong 3, give up 1 and 2 tries drive the score trace below.
        menu.numRight.Value = 2
        menu.numWrong.Value = 3
        menu.numGiveUp.Value = 1
        menu.numTries.Value = 2
        Dim row As UserControl1 = examOn(menu, 1)(0)
        ' Without chkLetters, an asked box starts empty.
        Assert.Equal("", row.cbxPastSimp.Text)

        row.cbxPastSimp.Text = "brought"
        row.btnPastAccept.PerformClick()
        Assert.Equal(Color.LightGreen, row.cbxPastSimp.BackColor)
        ' A right answer adds numRight: 0 + 2 = 2.
        Assert.Equal("2", examFrame.txtScore.Text)
        ' A done box ignores more clicks.
        row.btnPastAccept.PerformClick()
        row.btnPastGiveup.PerformClick()
        Assert.Equal(2, examFrame.score)

        ' A wrong form costs nothing until the last try, which charges numWrong.
        row.cbxPerfect.Text = "brang"
        row.btnPerfectAccept.PerformClick()
        Assert.Equal(2, examFrame.score)
        ' The second accept uses the last of 2 tries, so 2 − 3 = −1.
        row.btnPerfectAccept.PerformClick()
        Assert.Equal("-1", examFrame.txtScore.Text)
        ' The box is done, so this third accept changes nothing.
        row.btnPerfectAccept.PerformClick()
        Assert.Equal(-1, examFrame.score)

        row.btnProgGiveup.PerformClick()
        ' Giving up fills in the answer and costs numGiveUp: −1 − 1 = −2.
        Assert.Equal("bringing", row.cbxProg.Text)
        Assert.Equal(Color.Yellow, row.cbxProg.BackColor)
        Assert.Equal(-2, examFrame.score)
        ' Past, perfect and progressive each count as answered, whether right, out of tries or
        ' given up.
        Assert.Equal(3, examFrame.answered)
    End Sub

    <Fact>
    Public Sub EnterAcceptsAndEnteringABoxShowsItsTriesLeft()
        Dim menu = startProgram()
        menu.numTries.Value = 3
        Dim row As UserControl1 = examOn(menu, 1)(0)
        row.cbxPerfect.Focus()
        ' waitFor lets the focus events reach the message loop before txtTries is read.
        waitFor(Function() examFrame.txtTries.Text = "3")
        row.cbxPerfect.Text = "brung"
        ' OnKeyPress is protected, so it is called by reflection. Enter accepts the wrong form and
        ' uses one try, 3 → 2.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(row.cbxPerfect, {New KeyPressEventArgs(ChrW(Keys.Enter))})
        row.cbxPastSimp.Focus()
        ' The tries are shown again on entering the box, so the focus leaves it and comes back.
        row.cbxPerfect.Focus()
        waitFor(Function() examFrame.txtTries.Text = "2")
    End Sub

    <Fact>
    Public Sub VerbBankOffersTheFormsOfEveryExamVerb()
        Dim menu = startProgram()
        menu.chkStack.Checked = True
        Dim rows As List(Of UserControl1) = examOn(menu, 2)
        ' chkStack makes addBank give each row the forms of every exam verb, in examVerbs order:
        ' bring, then buy.
        Assert.Equal({"brought", "bought"}, rows(0).cbxPastSimp.Items.Cast(Of String)())
        Assert.Equal({"bringing", "buying"}, rows(1).cbxProg.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub TimeLimitEndsTheExamWithTheScore()
        Dim menu = startProgram()
        menu.chkTime.Checked = True
        menu.numMinutes.Value = 3
        Dim row As UserControl1 = examOn(menu, 1)(0)
        ' 3 minutes × 60000 ms = 180000.
        Assert.Equal(180000, examFrame.tmrTime.Interval)
        row.cbxPastSimp.Text = "brought"
        ' With the menu's starting options, this right answer gives the score of 1 that the
        ' message reports.
        row.btnPastAccept.PerformClick()
        ' A shorter wait than the minutes set.
        examFrame.tmrTime.Interval = 10
        Dim exam As Exam = examFrame
        ' tmrTime_Tick shows its box before Close, so messageOf catches it while waiting for the
        ' window to be disposed.
        Dim message As String = messageOf(Sub() waitFor(Function() exam.IsDisposed))
        Assert.Equal("Your score is 1, with 1 forms answered.", message)
    End Sub

End Class
