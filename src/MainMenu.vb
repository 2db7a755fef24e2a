' Drives the main menu window: picking a group in cbxGroup fills cbxSubGroup with blocks of 13
' verbs, and picking a subgroup fills chklstVerbs from that group's SortedList looked up in
' groupList. The "All" group gets one subgroup that lists every verb unchecked. The item-check
' handler stops the user from checking a fourteenth verb, and startExam runs only once a group is
' chosen and a verb is checked. Adding a verb through the AddVerb dialog rebuilds both lists when
' it returns OK.
Option Explicit On

Imports System.Management

Public Class MainMenu

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private currentGroup As Integer = 0
    Private checkedVerbsCount As Integer = 0
    Private WithEvents addFrame As AddVerb
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Rebuilds the subgroup choices for the selected group and then the verb list for subgroup 0.
    ''' </summary>
    Private Sub cbxGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxGroup.SelectedIndexChanged
        Dim i As Integer = 0

        Dim verbgrouplist As SortedList = DirectCast(groupList(Me.cbxGroup.SelectedItem), SortedList)
        cbxSubGroup.Items.Clear()
        cbxSubGroup.Text = ""
        chklstVerbs.Items.Clear()
        If cbxGroup.SelectedItem <> "All" Then
            ' Each subgroup holds 13 verbs. For example, 30 verbs give subgroups 0 and 1 here, and
            ' the Mod 13 check below adds subgroup 2 for the remaining 4.
            While i < verbgrouplist.Count \ 13
                cbxSubGroup.Items.Add(i)
                i = i + 1
            End While

            If verbgrouplist.Count Mod 13 > 0 Then
                cbxSubGroup.Items.Add(i)
            End If
        Else
            cbxSubGroup.Items.Add(0)
        End If
        ' Subgroup 0 always exists here, so the verb list is filled straight away.
        cbxSubGroup.SelectedItem = cbxSubGroup.Items.Item(0)
        Me.cbxSubGroup_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub chklstVerbs_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles chklstVerbs.ItemCheck
        ' ItemCheck fires before the new state is applied, so a count above 12 means 13 verbs are
        ' already checked and this check would make a fourteenth.
        If e.NewValue = CheckState.Checked AndAlso chklstVerbs.CheckedIndices.Count > 12 Then
            MessageBox.Show("Cannot add more than 13 verbs", "Too many verbs selected", MessageBoxButtons.OK)
            e.NewValue = CheckState.Unchecked
            chklstVerbs_ItemCheck(sender, e)
        End If
    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If cbxGroup.Text = "" Then
            MessageBox.Show("Must select group number", "No group selected", MessageBoxButtons.OK)
            Return
        End If
        If chklstVerbs.CheckedItems.Count = 0 Then
            MessageBox.Show("Must select at least one verb to test on", "No verb selected", MessageBoxButtons.OK)
            Return
        End If
        startExam()

    End Sub
    Private Sub chkTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTime.CheckedChanged
        If chkTime.Checked Then
            numMinutes.Enabled = True
        Else
            numMinutes.Enabled = False
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        addFrame = New AddVerb


        If (mainMenuFrame.cbxGroup.SelectedItem = Nothing) Then
            MessageBox.Show("You must select the group to which you intend to add the verb.", "No group selected", MessageBoxButtons.OK)
            Return
        End If
        If (mainMenuFrame.cbxGroup.SelectedItem = "All") Then
            MessageBox.Show("Cannot add to ""All"" group.", "No group selected", MessageBoxButtons.OK)
            Return
        End If

        ' On OK, the group handler runs again so that the subgroup count and the verb list include
        ' the new verb.
        If addFrame.ShowDialog = DialogResult.OK Then

            Me.cbxGroup_SelectedIndexChanged(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Fills the verb list with subgroup n's slice of the sorted keys, from index 13n up to 13n+12.
    ''' For example, with 30 verbs, subgroup 2 lists keys 26 to 29.
    ''' </summary>
    Private Sub cbxSubGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxSubGroup.SelectedIndexChanged

        Dim i As Integer = 0
        Dim verbgrouplist As SortedList = DirectCast(groupList(Me.cbxGroup.SelectedItem), SortedList)
        checkedVerbsCount = 0
        chklstVerbs.Items.Clear()

        i = 13 * cbxSubGroup.SelectedItem
        If cbxGroup.SelectedItem <> "All" Then
            While i < verbgrouplist.Count AndAlso i < (13 * (cbxSubGroup.SelectedItem + 1))
                ' Each verb in a numbered subgroup starts out checked, so the whole block is
                ' tested unless the user unchecks some.
                chklstVerbs.Items.Add(verbgrouplist.GetKey(i), True)
                i = i + 1
            End While
        Else

            ' For "All", the subgroup is 0, so the loop starts at index 0 and lists every key
            ' unchecked.
            While i < verbgrouplist.Count
                chklstVerbs.Items.Add(verbgrouplist.GetKey(i), False)
                i = i + 1
            End While
        End If

    End Sub

    Private Sub mnuBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackColor.Click

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            BackColor = ColorDialog1.Color
        End If


    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        Dim frameHelp As Form1 = New Form1

        frameHelp.Show()

    End Sub

    Private Sub MainMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing this window ends the whole application, including any help windows it opened.
        Application.Exit()
    End Sub
End Class
