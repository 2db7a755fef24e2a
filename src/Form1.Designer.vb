<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtHelp
        '
        Me.txtHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Text = "Pick a group of verbs, then a sub-group of up to 13 verbs; the sub-group's verbs are ticked. ""All"" lists every verb unticked. Tick up to 13 verbs to be tested on." & vbCrLf & vbCrLf & _
            "Options: the forms to be tested on; ""Show number of letters"" puts one # a letter in each asked box; ""Use verb bank"" lists the forms of every verb in the exam in each box; ""Limit time"" ends the exam after the minutes set. The points for a right answer, the penalties for a wrong answer and for giving up, and the tries for each form are set beside them." & vbCrLf & vbCrLf & _
            "Start Exam!! opens one row for each ticked verb. Type or pick a form and press Accept or Enter: a right form turns green and scores, a wrong one turns red and uses a try, and the penalty is charged when the tries run out. Give Up shows the answer in yellow and charges its penalty. The score, and the tries left for the box you are in, show at the top." & vbCrLf & vbCrLf & _
            "Add / Remove verbs adds verbs to the chosen group or removes them; the verb file keeps the change." & vbCrLf & vbCrLf & _
            "Options > Change Background Color recolours the main menu."
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.Add(Me.txtHelp)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
End Class
