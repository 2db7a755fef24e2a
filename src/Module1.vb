''' <summary>
''' Holds the verbs and the open windows, and starts the main menu and the exam.
''' </summary>
Module Module1

    Public mainMenuFrame As MainMenu
    Public examFrame As Exam
    ''' <summary>
    ''' Keys "0" to "16" and "All", each a SortedList keyed by the present form whose value is a
    ''' SortedList of the four forms keyed by 1 to 4.
    ''' </summary>
    Public groupList As SortedList

    ''' <summary>
    ''' The verb file beside the program, one verb a line: group,present,past,perfect,progressive.
    ''' </summary>
    Public Function verbFile() As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "verbs.txt")
    End Function

    Public Sub main()
        Dim group As Integer
        groupList = New SortedList
        groupList("All") = New SortedList
        For group = 0 To 16
            groupList(CStr(group)) = New SortedList
        Next

        For Each line As String In IO.File.ReadAllLines(verbFile())
            Dim fields() As String = line.Split(","c)
            Dim verbForms As New SortedList
            For form As Integer = 1 To 4
                verbForms(form) = fields(form)
            Next
            DirectCast(groupList(fields(0)), SortedList)(fields(1)) = verbForms
            DirectCast(groupList("All"), SortedList)(fields(1)) = verbForms
        Next

        mainMenuFrame = New MainMenu
        mainMenuFrame.Show()
    End Sub

    ''' <summary>
    ''' Opens the exam window with one row for each ticked verb, stacked in tab order so the Enter
    ''' key's tabs reach the next row.
    ''' </summary>
    Public Sub startExam()
        Dim verbgrouplist As SortedList = DirectCast(groupList(mainMenuFrame.cbxGroup.SelectedItem), SortedList)
        Dim examVerbs As New List(Of SortedList)
        Dim i As Integer

        examFrame = New Exam
        For Each verb As Object In mainMenuFrame.chklstVerbs.CheckedItems
            examVerbs.Add(DirectCast(verbgrouplist(verb), SortedList))
        Next
        For i = 0 To examVerbs.Count - 1
            Dim row As New UserControl1(examVerbs(i))
            row.Location = New Point(0, 64 + 40 * i)
            row.TabIndex = i
            If mainMenuFrame.chkStack.Checked Then
                For Each verbForms As SortedList In examVerbs
                    row.addBank(verbForms)
                Next
            End If
            examFrame.Controls.Add(row)
        Next

        If mainMenuFrame.chkTime.Checked Then
            examFrame.tmrTime.Interval = CInt(mainMenuFrame.numMinutes.Value) * 60000
            examFrame.tmrTime.Start()
        End If
        examFrame.Show()
    End Sub

    Public Sub playWave(ByVal fileName As String)
        My.Computer.Audio.Play(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fileName))
    End Sub

End Module
