''' <summary>
''' Checks the main menu against the shipped verb file: sub-groups of at most 13 ticked verbs, the
''' "All" group, the 13-tick limit, Start's refusals, the colour dialog and Help. Each test begins
''' with startProgram, so the file and groupList start out as shipped.
''' </summary>
Public Class MainMenuTests

    <Fact>
    Public Sub GroupFillsSubGroupsAndTicksTheFirst()
        Dim menu = startProgram()
        ' Group 2 holds 17 verbs: sub-group 0 has 13 and sub-group 1 the other 4.
        menu.cbxGroup.SelectedItem = "2"
        ' 17 verbs = 13 + 4, so there are sub-groups 0 and 1.
        Assert.Equal({0, 1}, menu.cbxSubGroup.Items.Cast(Of Integer)())
        Assert.Equal(13, menu.chklstVerbs.Items.Count)
        Assert.Equal(13, menu.chklstVerbs.CheckedItems.Count)
        ' Group 5 holds exactly 13, so there is no empty second sub-group.
        menu.cbxGroup.SelectedItem = "5"
        Assert.Equal({0}, menu.cbxSubGroup.Items.Cast(Of Integer)())
        Assert.Equal(13, menu.chklstVerbs.CheckedItems.Count)
    End Sub

    <Fact>
    Public Sub SubGroupListsItsVerbs()
        Dim menu = startProgram()
        menu.cbxGroup.SelectedItem = "2"
        menu.cbxSubGroup.SelectedItem = 1
        ' Sub-group 1 holds the last 4 verbs in the sorted order of present forms.
        Assert.Equal({"sleep", "speed", "sweep", "weep"}, menu.chklstVerbs.CheckedItems.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub AllListsEveryVerbUnticked()
        Dim menu = startProgram()
        menu.cbxGroup.SelectedItem = "All"
        Assert.Equal({0}, menu.cbxSubGroup.Items.Cast(Of Integer)())
        ' "All" is keyed by present form, so this holds only while no present form appears in two
        ' groups of the shipped file.
        Assert.Equal(File.ReadAllLines(verbFile()).Length, menu.chklstVerbs.Items.Count)
        Assert.Equal(0, menu.chklstVerbs.CheckedItems.Count)
    End Sub

    <Fact>
    Public Sub FourteenthTickIsRefused()
        Dim menu = startProgram()
        menu.cbxGroup.SelectedItem = "All"
        For i As Integer = 0 To 12
            menu.chklstVerbs.SetItemChecked(i, True)
        Next
        ' messageOf closes the refusal box that the fourteenth tick raises.
        Assert.Equal("Cannot add more than 13 verbs", messageOf(Sub() menu.chklstVerbs.SetItemChecked(13, True)))
        Assert.False(menu.chklstVerbs.GetItemChecked(13))
        Assert.Equal(13, menu.chklstVerbs.CheckedItems.Count)
    End Sub

    <Fact>
    Public Sub StartExamNeedsAGroupAndATickedVerb()
        Dim menu = startProgram()
        Assert.Equal("Must select group number", messageOf(AddressOf menu.btnStart.PerformClick))
        menu.cbxGroup.SelectedItem = "All"
        Assert.Equal("Must select at least one verb to test on", messageOf(AddressOf menu.btnStart.PerformClick))
        ' startProgram set examFrame to Nothing, so a refused Start leaves it unset.
        Assert.Null(examFrame)
    End Sub

    <Fact>
    Public Sub ChangeBackgroundColorRecoloursTheMenu()
        Dim menu = startProgram()
        menu.ColorDialog1.Color = Color.Navy
        ' Pressing the dialog's OK button returns the Color set on ColorDialog1 beforehand.
        answerModal(AddressOf menu.mnuBackColor.PerformClick, Sub(dialog) dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
        ' ToArgb compares the colour values only, not whether each Color is a named colour.
        Assert.Equal(Color.Navy.ToArgb(), menu.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub HelpOpensAndClosingTheMenuEndsTheProgram()
        Dim menu = startProgram()
        menu.mnuHelp.PerformClick()
        Dim help As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.Equal("Help", help.Text)
        Assert.Contains("Add / Remove verbs", help.txtHelp.Text)
        menu.Close()
        ' Closing the menu must leave no window open.
        waitFor(Function() Application.OpenForms.Count = 0)
    End Sub

End Class
