''' <summary>
''' The exam window. startExam adds one UserControl1 row for each ticked verb; the rows keep the
''' score and the count of answered forms here.
''' </summary>
Public Class Exam

    Public score As Integer = 0
    Public answered As Integer = 0

    Private Sub tmrTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTime.Tick
        ' startExam starts the timer only when the time is limited.
        tmrTime.Stop()
        MessageBox.Show("Your score is " & score & ", with " & answered & " forms answered.", "Time is up", MessageBoxButtons.OK)
        Close()
    End Sub

End Class
