<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program behind its licence window, with the call VBCheck makes once the key
''' matches, and answers the modal windows it opens.
''' </summary>
Module Behind

    Private shippedVerbs As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "shipped-verbs.txt"))

    ''' <summary>
    ''' Closes what an earlier test left open, puts back the shipped verb file and calls main().
    ''' </summary>
    Function startProgram() As Irregular_Verbs.MainMenu
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Takes the quit that an earlier test's Application.Exit leaves, so it can't end a dialog.
        Application.DoEvents()
        File.WriteAllText(verbFile(), shippedVerbs)
        examFrame = Nothing
        Module1.main()
        Return mainMenuFrame
    End Function

    Sub waitFor(ByVal condition As Func(Of Boolean))
        Dim until As DateTime = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.True(condition())
    End Sub

    ''' <summary>
    ''' Runs click and hands the modal window that it opens to answer, on a timer, since the
    ''' window's own loop holds click until it closes. Returns that window, or Nothing.
    ''' </summary>
    Function answerModal(ByVal click As Action, ByVal answer As Action(Of Form)) As Form
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim modal As Form = Nothing
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 modal = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso Not before.Contains(f))
                                 If modal IsNot Nothing Then
                                     tmr.Stop()
                                     answer(modal)
                                 End If
                             End Sub
        tmr.Start()
        click()
        tmr.Dispose()
        Return modal
    End Function

    ''' <summary>
    ''' Runs click and closes the message box that it shows; returns the message, or Nothing.
    ''' </summary>
    Function messageOf(ByVal click As Action) As String
        Dim box As Form = answerModal(click, Sub(f) f.Close())
        If box Is Nothing Then Return Nothing
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

End Module
