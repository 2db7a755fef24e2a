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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.cbxPastSimp = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.cbxPerfect = New System.Windows.Forms.ComboBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(368, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Accept"
        '
        'cbxPastSimp
        '
        Me.cbxPastSimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cbxPastSimp.Location = New System.Drawing.Point(256, 8)
        Me.cbxPastSimp.Name = "cbxPastSimp"
        Me.cbxPastSimp.Size = New System.Drawing.Size(104, 24)
        Me.cbxPastSimp.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(424, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 24)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Give Up"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(608, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 24)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Accept"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(664, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 24)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Give Up"
        '
        'cbxPerfect
        '
        Me.cbxPerfect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cbxPerfect.Location = New System.Drawing.Point(496, 8)
        Me.cbxPerfect.Name = "cbxPerfect"
        Me.cbxPerfect.Size = New System.Drawing.Size(104, 24)
        Me.cbxPerfect.TabIndex = 3
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(856, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 24)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Accept"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(912, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(56, 24)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Give Up"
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
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cbxPastSimp)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cbxPerfect)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.cbxProg)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(984, 40)
        Me.ResumeLayout(False)

    End Sub

End Class
