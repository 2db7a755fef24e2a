Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbxPresSimp As System.Windows.Forms.ComboBox
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnGiveup As System.Windows.Forms.Button
    Friend WithEvents btnPastAccept As System.Windows.Forms.Button
    Friend WithEvents btnPastGiveup As System.Windows.Forms.Button
    Friend WithEvents btnPerfectAccept As System.Windows.Forms.Button
    Friend WithEvents btnPerfectGiveup As System.Windows.Forms.Button
    Friend WithEvents btnProgAccept As System.Windows.Forms.Button
    Friend WithEvents btnProgGiveup As System.Windows.Forms.Button
    Friend WithEvents cbxPastSimp As System.Windows.Forms.ComboBox
    Friend WithEvents cbxPerfect As System.Windows.Forms.ComboBox
    Friend WithEvents cbxProg As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cbxPresSimp = New System.Windows.Forms.ComboBox
        Me.btnAccept = New System.Windows.Forms.Button
        Me.btnGiveup = New System.Windows.Forms.Button
        Me.btnPastAccept = New System.Windows.Forms.Button
        Me.cbxPastSimp = New System.Windows.Forms.ComboBox
        Me.btnPastGiveup = New System.Windows.Forms.Button
        Me.btnPerfectAccept = New System.Windows.Forms.Button
        Me.btnPerfectGiveup = New System.Windows.Forms.Button
        Me.cbxPerfect = New System.Windows.Forms.ComboBox
        Me.btnProgAccept = New System.Windows.Forms.Button
        Me.btnProgGiveup = New System.Windows.Forms.Button
        Me.cbxProg = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'cbxPresSimp
        '
        Me.cbxPresSimp.BackColor = System.Drawing.SystemColors.Window
        Me.cbxPresSimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cbxPresSimp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbxPresSimp.Location = New System.Drawing.Point(8, 8)
        Me.cbxPresSimp.Name = "cbxPresSimp"
        Me.cbxPresSimp.Size = New System.Drawing.Size(112, 24)
        Me.cbxPresSimp.TabIndex = 3
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(128, 8)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(48, 24)
        Me.btnAccept.TabIndex = 4
        Me.btnAccept.Text = "Accept"
        '
        'btnGiveup
        '
        Me.btnGiveup.Location = New System.Drawing.Point(184, 8)
        Me.btnGiveup.Name = "btnGiveup"
        Me.btnGiveup.Size = New System.Drawing.Size(56, 24)
        Me.btnGiveup.TabIndex = 4
        Me.btnGiveup.Text = "Give Up"
        '
        'btnPastAccept
        '
        Me.btnPastAccept.Location = New System.Drawing.Point(368, 8)
        Me.btnPastAccept.Name = "btnPastAccept"
        Me.btnPastAccept.Size = New System.Drawing.Size(48, 24)
        Me.btnPastAccept.TabIndex = 4
        Me.btnPastAccept.Text = "Accept"
        '
        'cbxPastSimp
        '
        Me.cbxPastSimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cbxPastSimp.Location = New System.Drawing.Point(256, 8)
        Me.cbxPastSimp.Name = "cbxPastSimp"
        Me.cbxPastSimp.Size = New System.Drawing.Size(104, 24)
        Me.cbxPastSimp.TabIndex = 3
        '
        'btnPastGiveup
        '
        Me.btnPastGiveup.Location = New System.Drawing.Point(424, 8)
        Me.btnPastGiveup.Name = "btnPastGiveup"
        Me.btnPastGiveup.Size = New System.Drawing.Size(56, 24)
        Me.btnPastGiveup.TabIndex = 4
        Me.btnPastGiveup.Text = "Give Up"
        '
        'btnPerfectAccept
        '
        Me.btnPerfectAccept.Location = New System.Drawing.Point(608, 8)
        Me.btnPerfectAccept.Name = "btnPerfectAccept"
        Me.btnPerfectAccept.Size = New System.Drawing.Size(48, 24)
        Me.btnPerfectAccept.TabIndex = 4
        Me.btnPerfectAccept.Text = "Accept"
        '
        'btnPerfectGiveup
        '
        Me.btnPerfectGiveup.Location = New System.Drawing.Point(664, 8)
        Me.btnPerfectGiveup.Name = "btnPerfectGiveup"
        Me.btnPerfectGiveup.Size = New System.Drawing.Size(56, 24)
        Me.btnPerfectGiveup.TabIndex = 4
        Me.btnPerfectGiveup.Text = "Give Up"
        '
        'cbxPerfect
        '
        Me.cbxPerfect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cbxPerfect.Location = New System.Drawing.Point(496, 8)
        Me.cbxPerfect.Name = "cbxPerfect"
        Me.cbxPerfect.Size = New System.Drawing.Size(104, 24)
        Me.cbxPerfect.TabIndex = 3
        '
        'btnProgAccept
        '
        Me.btnProgAccept.Location = New System.Drawing.Point(856, 8)
        Me.btnProgAccept.Name = "btnProgAccept"
        Me.btnProgAccept.Size = New System.Drawing.Size(48, 24)
        Me.btnProgAccept.TabIndex = 4
        Me.btnProgAccept.Text = "Accept"
        '
        'btnProgGiveup
        '
        Me.btnProgGiveup.Location = New System.Drawing.Point(912, 8)
        Me.btnProgGiveup.Name = "btnProgGiveup"
        Me.btnProgGiveup.Size = New System.Drawing.Size(56, 24)
        Me.btnProgGiveup.TabIndex = 4
        Me.btnProgGiveup.Text = "Give Up"
        '
        'cbxProg
        '
        Me.cbxProg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cbxProg.Location = New System.Drawing.Point(736, 8)
        Me.cbxProg.Name = "cbxProg"
        Me.cbxProg.Size = New System.Drawing.Size(112, 24)
        Me.cbxProg.TabIndex = 3
        '
        'UserControl1
        '
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.cbxPresSimp)
        Me.Controls.Add(Me.btnGiveup)
        Me.Controls.Add(Me.btnPastAccept)
        Me.Controls.Add(Me.cbxPastSimp)
        Me.Controls.Add(Me.btnPastGiveup)
        Me.Controls.Add(Me.btnPerfectAccept)
        Me.Controls.Add(Me.btnPerfectGiveup)
        Me.Controls.Add(Me.cbxPerfect)
        Me.Controls.Add(Me.btnProgAccept)
        Me.Controls.Add(Me.btnProgGiveup)
        Me.Controls.Add(Me.cbxProg)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(984, 40)
        Me.ResumeLayout(False)

    End Sub

End Class
