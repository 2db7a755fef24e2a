''' <summary>
''' Adds verbs to the group chosen in the main menu and removes them; each change is written back
''' to the verb file.
''' </summary>
Public Class AddVerb

    Private group As String

    Private Sub AddVerb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MainMenu has checked that a group other than "All" is chosen.
        group = CStr(mainMenuFrame.cbxGroup.SelectedItem)
        showVerbs()
    End Sub

    Private Sub showVerbs()
        lstVerbs.Items.Clear()
        For Each verb As Object In DirectCast(groupList(group), SortedList).Keys
            lstVerbs.Items.Add(verb)
        Next
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtPresent.Text = "" OrElse txtPast.Text = "" OrElse txtPerfect.Text = "" OrElse txtProgressive.Text = "" Then
            MessageBox.Show("Must fill in all four forms of the verb", "Missing form", MessageBoxButtons.OK)
            Return
        End If
        Dim verbForms As New SortedList
        verbForms(1) = txtPresent.Text
        verbForms(2) = txtPast.Text
        verbForms(3) = txtPerfect.Text
        verbForms(4) = txtProgressive.Text
        ' A verb whose present form is there already is replaced.
        DirectCast(groupList(group), SortedList)(txtPresent.Text) = verbForms
        DirectCast(groupList("All"), SortedList)(txtPresent.Text) = verbForms
        saveVerbs()
        showVerbs()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstVerbs.SelectedItem Is Nothing Then
            MessageBox.Show("Must select the verb to remove", "No verb selected", MessageBoxButtons.OK)
            Return
        End If
        ' The main menu cannot list an empty group.
        If lstVerbs.Items.Count = 1 Then
            MessageBox.Show("Cannot remove the last verb of a group", "Last verb", MessageBoxButtons.OK)
            Return
        End If
        DirectCast(groupList(group), SortedList).Remove(lstVerbs.SelectedItem)
        DirectCast(groupList("All"), SortedList).Remove(lstVerbs.SelectedItem)
        saveVerbs()
        showVerbs()
    End Sub

    ''' <summary>
    ''' Writes groups 0 to 16 back to the verb file, one verb a line, as Module1.main reads it.
    ''' </summary>
    Private Sub saveVerbs()
        Dim lines As New List(Of String)
        Dim i As Integer
        For g As Integer = 0 To 16
            Dim verbgrouplist As SortedList = DirectCast(groupList(CStr(g)), SortedList)
            For i = 0 To verbgrouplist.Count - 1
                Dim verbForms As SortedList = DirectCast(verbgrouplist.GetByIndex(i), SortedList)
                lines.Add(g & "," & verbForms(1) & "," & verbForms(2) & "," & verbForms(3) & "," & verbForms(4))
            Next
        Next
        IO.File.WriteAllLines(verbFile(), lines)
    End Sub

End Class
