<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Exam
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
        Me.components = New System.ComponentModel.Container
        Me.lblScore = New System.Windows.Forms.Label
        Me.txtScore = New System.Windows.Forms.TextBox
        Me.lblTries = New System.Windows.Forms.Label
        Me.txtTries = New System.Windows.Forms.TextBox
        Me.lblPresent = New System.Windows.Forms.Label
        Me.lblPast = New System.Windows.Forms.Label
        Me.lblPerfect = New System.Windows.Forms.Label
        Me.lblProgressive = New System.Windows.Forms.Label
        Me.tmrTime = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblScore
        '
        Me.lblScore.Location = New System.Drawing.Point(8, 8)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(48, 16)
        Me.lblScore.Text = "Score:"
        '
        'txtScore
        '
        Me.txtScore.Location = New System.Drawing.Point(64, 6)
        Me.txtScore.Name = "txtScore"
        Me.txtScore.ReadOnly = True
        Me.txtScore.Size = New System.Drawing.Size(56, 20)
        Me.txtScore.TabStop = False
        Me.txtScore.Text = "0"
        '
        'lblTries
        '
        Me.lblTries.Location = New System.Drawing.Point(256, 8)
        Me.lblTries.Name = "lblTries"
        Me.lblTries.Size = New System.Drawing.Size(64, 16)
        Me.lblTries.Text = "Tries left:"
        '
        'txtTries
        '
        Me.txtTries.Location = New System.Drawing.Point(328, 6)
        Me.txtTries.Name = "txtTries"
        Me.txtTries.ReadOnly = True
        Me.txtTries.Size = New System.Drawing.Size(32, 20)
        Me.txtTries.TabStop = False
        '
        'lblPresent
        '
        Me.lblPresent.Location = New System.Drawing.Point(8, 40)
        Me.lblPresent.Name = "lblPresent"
        Me.lblPresent.Size = New System.Drawing.Size(112, 16)
        Me.lblPresent.Text = "Present Simple"
        '
        'lblPast
        '
        Me.lblPast.Location = New System.Drawing.Point(256, 40)
        Me.lblPast.Name = "lblPast"
        Me.lblPast.Size = New System.Drawing.Size(104, 16)
        Me.lblPast.Text = "Past Simple"
        '
        'lblPerfect
        '
        Me.lblPerfect.Location = New System.Drawing.Point(496, 40)
        Me.lblPerfect.Name = "lblPerfect"
        Me.lblPerfect.Size = New System.Drawing.Size(104, 16)
        Me.lblPerfect.Text = "Perfect Form"
        '
        'lblProgressive
        '
        Me.lblProgressive.Location = New System.Drawing.Point(736, 40)
        Me.lblProgressive.Name = "lblProgressive"
        Me.lblProgressive.Size = New System.Drawing.Size(112, 16)
        Me.lblProgressive.Text = "Progressive Form"
        '
        'Exam
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(984, 600)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.txtScore)
        Me.Controls.Add(Me.lblTries)
        Me.Controls.Add(Me.txtTries)
        Me.Controls.Add(Me.lblPresent)
        Me.Controls.Add(Me.lblPast)
        Me.Controls.Add(Me.lblPerfect)
        Me.Controls.Add(Me.lblProgressive)
        Me.Name = "Exam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exam"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents txtScore As System.Windows.Forms.TextBox
    Friend WithEvents lblTries As System.Windows.Forms.Label
    Friend WithEvents txtTries As System.Windows.Forms.TextBox
    Friend WithEvents lblPresent As System.Windows.Forms.Label
    Friend WithEvents lblPast As System.Windows.Forms.Label
    Friend WithEvents lblPerfect As System.Windows.Forms.Label
    Friend WithEvents lblProgressive As System.Windows.Forms.Label
    Friend WithEvents tmrTime As System.Windows.Forms.Timer
End Class
