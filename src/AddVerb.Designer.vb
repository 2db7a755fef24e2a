<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddVerb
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
        Me.lblPresent = New System.Windows.Forms.Label
        Me.txtPresent = New System.Windows.Forms.TextBox
        Me.lblPast = New System.Windows.Forms.Label
        Me.txtPast = New System.Windows.Forms.TextBox
        Me.lblPerfect = New System.Windows.Forms.Label
        Me.txtPerfect = New System.Windows.Forms.TextBox
        Me.lblProgressive = New System.Windows.Forms.Label
        Me.txtProgressive = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lstVerbs = New System.Windows.Forms.ListBox
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblPresent
        '
        Me.lblPresent.Location = New System.Drawing.Point(8, 8)
        Me.lblPresent.Name = "lblPresent"
        Me.lblPresent.Size = New System.Drawing.Size(112, 16)
        Me.lblPresent.Text = "Present Simple"
        '
        'txtPresent
        '
        Me.txtPresent.Location = New System.Drawing.Point(8, 24)
        Me.txtPresent.Name = "txtPresent"
        Me.txtPresent.Size = New System.Drawing.Size(112, 20)
        Me.txtPresent.TabIndex = 0
        '
        'lblPast
        '
        Me.lblPast.Location = New System.Drawing.Point(128, 8)
        Me.lblPast.Name = "lblPast"
        Me.lblPast.Size = New System.Drawing.Size(112, 16)
        Me.lblPast.Text = "Past Simple"
        '
        'txtPast
        '
        Me.txtPast.Location = New System.Drawing.Point(128, 24)
        Me.txtPast.Name = "txtPast"
        Me.txtPast.Size = New System.Drawing.Size(112, 20)
        Me.txtPast.TabIndex = 1
        '
        'lblPerfect
        '
        Me.lblPerfect.Location = New System.Drawing.Point(248, 8)
        Me.lblPerfect.Name = "lblPerfect"
        Me.lblPerfect.Size = New System.Drawing.Size(112, 16)
        Me.lblPerfect.Text = "Perfect Form"
        '
        'txtPerfect
        '
        Me.txtPerfect.Location = New System.Drawing.Point(248, 24)
        Me.txtPerfect.Name = "txtPerfect"
        Me.txtPerfect.Size = New System.Drawing.Size(112, 20)
        Me.txtPerfect.TabIndex = 2
        '
        'lblProgressive
        '
        Me.lblProgressive.Location = New System.Drawing.Point(368, 8)
        Me.lblProgressive.Name = "lblProgressive"
        Me.lblProgressive.Size = New System.Drawing.Size(112, 16)
        Me.lblProgressive.Text = "Progressive Form"
        '
        'txtProgressive
        '
        Me.txtProgressive.Location = New System.Drawing.Point(368, 24)
        Me.txtProgressive.Name = "txtProgressive"
        Me.txtProgressive.Size = New System.Drawing.Size(112, 20)
        Me.txtProgressive.TabIndex = 3
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(488, 22)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(72, 24)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Add"
        '
        'lstVerbs
        '
        Me.lstVerbs.Location = New System.Drawing.Point(8, 56)
        Me.lstVerbs.Name = "lstVerbs"
        Me.lstVerbs.Size = New System.Drawing.Size(232, 160)
        Me.lstVerbs.TabIndex = 5
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(248, 56)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(72, 24)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "Remove"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(488, 192)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(72, 24)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        '
        'AddVerb
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 224)
        Me.Controls.Add(Me.lblPresent)
        Me.Controls.Add(Me.txtPresent)
        Me.Controls.Add(Me.lblPast)
        Me.Controls.Add(Me.txtPast)
        Me.Controls.Add(Me.lblPerfect)
        Me.Controls.Add(Me.txtPerfect)
        Me.Controls.Add(Me.lblProgressive)
        Me.Controls.Add(Me.txtProgressive)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lstVerbs)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "AddVerb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add / Remove verbs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPresent As System.Windows.Forms.Label
    Friend WithEvents txtPresent As System.Windows.Forms.TextBox
    Friend WithEvents lblPast As System.Windows.Forms.Label
    Friend WithEvents txtPast As System.Windows.Forms.TextBox
    Friend WithEvents lblPerfect As System.Windows.Forms.Label
    Friend WithEvents txtPerfect As System.Windows.Forms.TextBox
    Friend WithEvents lblProgressive As System.Windows.Forms.Label
    Friend WithEvents txtProgressive As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lstVerbs As System.Windows.Forms.ListBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
