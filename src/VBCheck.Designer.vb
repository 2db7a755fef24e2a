<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VBCheck
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VBCheck))
        Me.label2 = New System.Windows.Forms.Label()
        Me.pbLoading = New System.Windows.Forms.PictureBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.tbSerial = New System.Windows.Forms.TextBox()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.tbInfo = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.btnClick = New System.Windows.Forms.Button()
        Me.tbCode = New System.Windows.Forms.TextBox()
        Me.tmr_checkkey = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pbLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.label2.Location = New System.Drawing.Point(273, 100)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(112, 14)
        Me.label2.TabIndex = 66
        Me.label2.Text = ":קוד המחשב שלך"
        '
        'pbLoading
        '
        Me.pbLoading.Image = CType(resources.GetObject("pbLoading.Image"), System.Drawing.Image)
        Me.pbLoading.Location = New System.Drawing.Point(298, 126)
        Me.pbLoading.Name = "pbLoading"
        Me.pbLoading.Size = New System.Drawing.Size(25, 25)
        Me.pbLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLoading.TabIndex = 65
        Me.pbLoading.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnExit.Location = New System.Drawing.Point(372, 195)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 22)
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "יציאה"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.label1.Location = New System.Drawing.Point(140, 126)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(156, 25)
        Me.label1.TabIndex = 63
        Me.label1.Text = "...בודק קוד מוצר"
        '
        'tbSerial
        '
        Me.tbSerial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.tbSerial.Location = New System.Drawing.Point(61, 116)
        Me.tbSerial.Name = "tbSerial"
        Me.tbSerial.Size = New System.Drawing.Size(128, 21)
        Me.tbSerial.TabIndex = 62
        Me.tbSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Red
        Me.lblMsg.Location = New System.Drawing.Point(40, 143)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(0, 13)
        Me.lblMsg.TabIndex = 70
        '
        'tbInfo
        '
        Me.tbInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbInfo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.tbInfo.Location = New System.Drawing.Point(7, 29)
        Me.tbInfo.Multiline = True
        Me.tbInfo.Name = "tbInfo"
        Me.tbInfo.ReadOnly = True
        Me.tbInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tbInfo.Size = New System.Drawing.Size(441, 66)
        Me.tbInfo.TabIndex = 69
        Me.tbInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(160, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(155, 26)
        Me.lblTitle.TabIndex = 68
        Me.lblTitle.Text = "Irregular Verbs"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.label3.Location = New System.Drawing.Point(74, 100)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(102, 14)
        Me.label3.TabIndex = 67
        Me.label3.Text = ":הכנס קוד מוצר"
        '
        'btnClick
        '
        Me.btnClick.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnClick.Location = New System.Drawing.Point(184, 175)
        Me.btnClick.Name = "btnClick"
        Me.btnClick.Size = New System.Drawing.Size(75, 22)
        Me.btnClick.TabIndex = 61
        Me.btnClick.Text = "המשך"
        Me.btnClick.UseVisualStyleBackColor = True
        '
        'tbCode
        '
        Me.tbCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.tbCode.Location = New System.Drawing.Point(265, 116)
        Me.tbCode.Name = "tbCode"
        Me.tbCode.ReadOnly = True
        Me.tbCode.Size = New System.Drawing.Size(128, 21)
        Me.tbCode.TabIndex = 60
        Me.tbCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tmr_checkkey
        '
        Me.tmr_checkkey.Interval = 1500
        '
        'VBCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 231)
        Me.ControlBox = False
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.pbLoading)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.tbSerial)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.tbInfo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.btnClick)
        Me.Controls.Add(Me.tbCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VBCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.pbLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents pbLoading As System.Windows.Forms.PictureBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents tbSerial As System.Windows.Forms.TextBox
    Private WithEvents lblMsg As System.Windows.Forms.Label
    Private WithEvents tbInfo As System.Windows.Forms.TextBox
    Private WithEvents lblTitle As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents btnClick As System.Windows.Forms.Button
    Private WithEvents tbCode As System.Windows.Forms.TextBox
    Friend WithEvents tmr_checkkey As System.Windows.Forms.Timer
End Class
