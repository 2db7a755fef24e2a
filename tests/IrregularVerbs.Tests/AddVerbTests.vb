''' <summary>
''' Drives the Add / Remove verbs dialog from the main menu, then checks the menu's verb list,
''' groupList and the verb file on disk. withDialog starts afresh from the shipped file, picks group
''' 1 and passes the modal dialog to the test's actions through answerModal. Those actions must
''' close the dialog, or the click that opened it never returns. The tests share module state and
''' one file, so they run one at a time.
''' </summary>
Public Class AddVerbTests

    ''' <summary>
    ''' Picks group 1 on the main menu, opens Add / Remove verbs and hands the dialog to use.
    ''' </summary>
    Private Function withDialog(ByVal use As Action(Of AddVerb)) As Irregular_Verbs.MainMenu
        Dim menu = startProgram()
        menu.cbxGroup.SelectedItem = "1"
        ' answerModal returns Nothing when the click came back without a modal window, so this
        ' fails if the menu refused to open the dialog for group 1.
        Assert.NotNull(answerModal(AddressOf menu.btnAdd.PerformClick, Sub(dialog) use(DirectCast(dialog, AddVerb))))
        Return menu
    End Function

    <Fact>
    Public Sub AddedVerbsShowInTheMenuAndStayInTheFile()
        Dim menu = withDialog(Sub(dialog)
                                  For Each verb As String() In {({"swell", "swelled", "swollen", "swelling"}), ({"shine", "shone", "shone", "shining"})}
                                      dialog.txtPresent.Text = verb(0)
                                      dialog.txtPast.Text = verb(1)
                                      dialog.txtPerfect.Text = verb(2)
                                      dialog.txtProgressive.Text = verb(3)
                                      ' Each click saves the whole file and refills lstVerbs, so
                                      ' the second verb is added to a list that already holds the
                                      ' first.
                                      dialog.btnAdd.PerformClick()
                                  Next
                                  dialog.btnOK.PerformClick()
                              End Sub)
        ' Both new verbs must show as ticked items once the dialog closes.
        Assert.Contains("swell", menu.chklstVerbs.CheckedItems.Cast(Of String)())
        Assert.Contains("shine", menu.chklstVerbs.CheckedItems.Cast(Of String)())
        ' btnAdd_Click writes the same forms under group 1 and under "All".
        Assert.True(DirectCast(groupList("All"), SortedList).ContainsKey("swell"))
        ' saveVerbs writes only groups 0 to 16, each verb as g,present,past,perfect,progressive,
        ' so "All" adds no lines of its own.
        Dim lines As String() = File.ReadAllLines(verbFile())
        Assert.Contains("1,swell,swelled,swollen,swelling", lines)
        ' shine was in group 13 already, and is now in group 1 too.
        Assert.Contains("1,shine,shone,shone,shining", lines)
        ' Re-adding shine replaces its "All" entry but not group 13's own SortedList, so both
        ' groups still write a line.
        Assert.Contains("13,shine,shone,shone,shining", lines)
    End Sub

    <Fact>
    Public Sub RemovedVerbLeavesTheMenuAndTheFile()
        Dim menu = withDialog(Sub(dialog)
                                  ' rend is in group 1 of the shipped file, as the line checked
                                  ' below shows.
                                  dialog.lstVerbs.SelectedItem = "rend"
                                  dialog.btnRemove.PerformClick()
                                  dialog.btnOK.PerformClick()
                              End Sub)
        ' Items, not CheckedItems, so the verb must be gone whether or not it was ticked.
        Assert.DoesNotContain("rend", menu.chklstVerbs.Items.Cast(Of String)())
        ' btnRemove_Click removes the same present form from "All" as well.
        Assert.False(DirectCast(groupList("All"), SortedList).ContainsKey("rend"))
        Assert.DoesNotContain("1,rend,rent,rent,rending", File.ReadAllLines(verbFile()))
    End Sub

    <Fact>
    Public Sub RefusesNoGroupAllAnEmptyFormNoSelectionAndTheLastVerb()
        Dim menu = startProgram()
        ' With no group chosen, the menu shows a message and opens no dialog.
        Assert.Equal("You must select the group to which you intend to add the verb.", messageOf(AddressOf menu.btnAdd.PerformClick))
        menu.cbxGroup.SelectedItem = "All"
        Assert.Equal("Cannot add to ""All"" group.", messageOf(AddressOf menu.btnAdd.PerformClick))

        Dim messages As New List(Of String)
        Dim left As Integer
        withDialog(Sub(dialog)
                       dialog.txtPresent.Text = "swell"
                       messages.Add(messageOf(AddressOf dialog.btnAdd.PerformClick))
                       ' Only txtPresent is filled, so Add is refused; nothing is selected yet, so
                       ' Remove is refused too.
                       messages.Add(messageOf(AddressOf dialog.btnRemove.PerformClick))
                       While dialog.lstVerbs.Items.Count > 1
                           ' showVerbs clears and refills lstVerbs after each removal, which drops
                           ' the selection, so index 0 is chosen again on every pass.
                           dialog.lstVerbs.SelectedIndex = 0
                           dialog.btnRemove.PerformClick()
                       End While
                       dialog.lstVerbs.SelectedIndex = 0
                       ' One verb is left, so this click hits the last-verb rule.
                       messages.Add(messageOf(AddressOf dialog.btnRemove.PerformClick))
                       left = dialog.lstVerbs.Items.Count
                       dialog.btnOK.PerformClick()
                   End Sub)
        ' The messages are listed in the order of the clicks that raised them.
        Assert.Equal({"Must fill in all four forms of the verb", "Must select the verb to remove", "Cannot remove the last verb of a group"}, messages)
        Assert.Equal(1, left)
    End Sub

End Class
