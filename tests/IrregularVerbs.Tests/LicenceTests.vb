''' <summary>
''' Shows the licence window by itself and checks its numeric machine code, that a wrong key gets a
''' red message and opens no main menu, and that Exit closes every window.
''' </summary>
Public Class LicenceTests

    <Fact>
    Public Sub ShowsTheMachineCodeAndRefusesAWrongKey()
        File.Delete("key.txt")
        ' Cleared so that Assert.Null below shows the refused key opened no menu.
        mainMenuFrame = Nothing
        Dim check As New VBCheck
        Dim lblMsg As Control = check.Controls("lblMsg")
        check.Show()
        Assert.Matches("^[0-9]{8,}$", check.Controls("tbCode").Text)
        ' The first check finds no key and shows the key box without an error.
        waitFor(Function() check.Controls("btnClick").Visible)
        Assert.Equal("", lblMsg.Text)

        check.Controls("tbSerial").Text = "NOT-A-KEY"
        DirectCast(check.Controls("btnClick"), Button).PerformClick()
        waitFor(Function() lblMsg.Text <> "")
        Assert.Equal(Color.Red, lblMsg.ForeColor)
        Assert.Null(mainMenuFrame)
        check.Dispose()
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim check As New VBCheck
        check.Show()
        waitFor(Function() check.Controls("btnExit").Visible)
        DirectCast(check.Controls("btnExit"), Button).PerformClick()
        waitFor(Function() Application.OpenForms.Count = 0)
    End Sub

End Class
