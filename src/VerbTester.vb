''' <summary>
''' Checks one verb answer: the constructor stores the expected text, AddBank fills the combo box
''' with choices, and each Accept click compares the box text exactly, turning it blue on a match,
''' or red while decrementing the attempts counter that starts at five.
''' </summary>
Public Class VerbTester
    Private WithEvents cbxForm As System.Windows.Forms.ComboBox
    Private WithEvents btnAccept As System.Windows.Forms.Button
    Private WithEvents btnGiveUp As System.Windows.Forms.Button

    Dim attempts As Integer = 5

    Dim correctAnswer As String

    Public Sub New(ByVal answer As String)
        correctAnswer = String.Copy(answer)
    End Sub


    Public Sub AddBank(ByVal bankVerb As String)
        cbxForm.Items.Add(bankVerb)
    End Sub

    Public Sub btnAccept_click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAccept.Click

        If cbxForm.Text.Equals(correctAnswer) Then
            cbxForm.BackColor = Color.Blue

        Else

            cbxForm.BackColor = Color.Red
            attempts -= 1
        End If

    End Sub

End Class
