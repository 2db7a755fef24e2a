<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.cbxGroup = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chklstVerbs = New System.Windows.Forms.CheckedListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkForm1 = New System.Windows.Forms.CheckBox
        Me.chkForm2 = New System.Windows.Forms.CheckBox
        Me.chkForm3 = New System.Windows.Forms.CheckBox
        Me.chkForm4 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.numRight = New System.Windows.Forms.NumericUpDown
        Me.numWrong = New System.Windows.Forms.NumericUpDown
        Me.numGiveUp = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkLetters = New System.Windows.Forms.CheckBox
        Me.chkStack = New System.Windows.Forms.CheckBox
        Me.chkTime = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.numMinutes = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.cbxSubGroup = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.numTries = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuOptions = New System.Windows.Forms.MenuItem
        Me.mnuBackColor = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.numRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWrong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGiveUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbxGroup
        '
        Me.cbxGroup.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cbxGroup.Items.AddRange(New Object() {"All", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cbxGroup.Location = New System.Drawing.Point(48, 32)
        Me.cbxGroup.Name = "cbxGroup"
        Me.cbxGroup.Size = New System.Drawing.Size(120, 21)
        Me.cbxGroup.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Group Number:"
        '
        'chklstVerbs
        '
        Me.chklstVerbs.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chklstVerbs.CheckOnClick = True
        Me.chklstVerbs.Location = New System.Drawing.Point(40, 160)
        Me.chklstVerbs.Name = "chklstVerbs"
        Me.chklstVerbs.Size = New System.Drawing.Size(280, 304)
        Me.chklstVerbs.Sorted = True
        Me.chklstVerbs.TabIndex = 2
        Me.chklstVerbs.ThreeDCheckBoxes = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.Location = New System.Drawing.Point(16, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Check verbs to be used"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.chkForm1)
        Me.GroupBox1.Controls.Add(Me.chkForm2)
        Me.GroupBox1.Controls.Add(Me.chkForm3)
        Me.GroupBox1.Controls.Add(Me.chkForm4)
        Me.GroupBox1.Location = New System.Drawing.Point(537, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 168)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'chkForm1
        '
        Me.chkForm1.Location = New System.Drawing.Point(16, 24)
        Me.chkForm1.Name = "chkForm1"
        Me.chkForm1.Size = New System.Drawing.Size(104, 16)
        Me.chkForm1.TabIndex = 0
        Me.chkForm1.Text = "Present Simple"
        '
        'chkForm2
        '
        Me.chkForm2.Checked = True
        Me.chkForm2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkForm2.Location = New System.Drawing.Point(16, 56)
        Me.chkForm2.Name = "chkForm2"
        Me.chkForm2.Size = New System.Drawing.Size(104, 16)
        Me.chkForm2.TabIndex = 0
        Me.chkForm2.Text = "Past Simple"
        '
        'chkForm3
        '
        Me.chkForm3.Checked = True
        Me.chkForm3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkForm3.Location = New System.Drawing.Point(16, 88)
        Me.chkForm3.Name = "chkForm3"
        Me.chkForm3.Size = New System.Drawing.Size(104, 16)
        Me.chkForm3.TabIndex = 0
        Me.chkForm3.Text = "Perfect Form"
        '
        'chkForm4
        '
        Me.chkForm4.Checked = True
        Me.chkForm4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkForm4.Location = New System.Drawing.Point(16, 120)
        Me.chkForm4.Name = "chkForm4"
        Me.chkForm4.Size = New System.Drawing.Size(104, 32)
        Me.chkForm4.TabIndex = 0
        Me.chkForm4.Text = "Progressive Form"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.Location = New System.Drawing.Point(536, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Select forms to be tested on"
        '
        'numRight
        '
        Me.numRight.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.numRight.Location = New System.Drawing.Point(520, 224)
        Me.numRight.Name = "numRight"
        Me.numRight.Size = New System.Drawing.Size(40, 20)
        Me.numRight.TabIndex = 6
        Me.numRight.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numWrong
        '
        Me.numWrong.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.numWrong.Location = New System.Drawing.Point(520, 272)
        Me.numWrong.Name = "numWrong"
        Me.numWrong.Size = New System.Drawing.Size(40, 20)
        Me.numWrong.TabIndex = 6
        Me.numWrong.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numGiveUp
        '
        Me.numGiveUp.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.numGiveUp.Location = New System.Drawing.Point(520, 320)
        Me.numGiveUp.Name = "numGiveUp"
        Me.numGiveUp.Size = New System.Drawing.Size(40, 20)
        Me.numGiveUp.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.Location = New System.Drawing.Point(568, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 32)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Points awarded  for a correct answer"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.Location = New System.Drawing.Point(568, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 32)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Points penalty for a wrong answer"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.Location = New System.Drawing.Point(568, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Points penalty  for giving up"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.chkLetters)
        Me.GroupBox2.Controls.Add(Me.chkStack)
        Me.GroupBox2.Controls.Add(Me.chkTime)
        Me.GroupBox2.Location = New System.Drawing.Point(353, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 168)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'chkLetters
        '
        Me.chkLetters.Location = New System.Drawing.Point(16, 24)
        Me.chkLetters.Name = "chkLetters"
        Me.chkLetters.Size = New System.Drawing.Size(104, 32)
        Me.chkLetters.TabIndex = 0
        Me.chkLetters.Text = "Show number of letters"
        '
        'chkStack
        '
        Me.chkStack.Checked = True
        Me.chkStack.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStack.Location = New System.Drawing.Point(16, 72)
        Me.chkStack.Name = "chkStack"
        Me.chkStack.Size = New System.Drawing.Size(104, 24)
        Me.chkStack.TabIndex = 0
        Me.chkStack.Text = "Use verb bank"
        '
        'chkTime
        '
        Me.chkTime.Checked = True
        Me.chkTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTime.Location = New System.Drawing.Point(16, 112)
        Me.chkTime.Name = "chkTime"
        Me.chkTime.Size = New System.Drawing.Size(104, 32)
        Me.chkTime.TabIndex = 0
        Me.chkTime.Text = "Limit time"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.Location = New System.Drawing.Point(352, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Various Options"
        '
        'numMinutes
        '
        Me.numMinutes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.numMinutes.Location = New System.Drawing.Point(520, 360)
        Me.numMinutes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMinutes.Name = "numMinutes"
        Me.numMinutes.Size = New System.Drawing.Size(40, 20)
        Me.numMinutes.TabIndex = 10
        Me.numMinutes.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.Location = New System.Drawing.Point(568, 360)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Minutes of time"
        '
        'btnStart
        '
        Me.btnStart.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnStart.Location = New System.Drawing.Point(440, 432)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(120, 32)
        Me.btnStart.TabIndex = 11
        Me.btnStart.Text = "Start Exam!!"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAdd.Location = New System.Drawing.Point(184, 120)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(120, 32)
        Me.btnAdd.TabIndex = 11
        Me.btnAdd.Text = "Add / Remove verbs"
        '
        'cbxSubGroup
        '
        Me.cbxSubGroup.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cbxSubGroup.Location = New System.Drawing.Point(48, 88)
        Me.cbxSubGroup.Name = "cbxSubGroup"
        Me.cbxSubGroup.Size = New System.Drawing.Size(120, 21)
        Me.cbxSubGroup.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.Location = New System.Drawing.Point(16, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Sub Group Number:"
        '
        'numTries
        '
        Me.numTries.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.numTries.Location = New System.Drawing.Point(520, 400)
        Me.numTries.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numTries.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTries.Name = "numTries"
        Me.numTries.Size = New System.Drawing.Size(40, 20)
        Me.numTries.TabIndex = 10
        Me.numTries.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.Location = New System.Drawing.Point(568, 400)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 24)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Tries"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptions, Me.mnuHelp})
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 0
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBackColor})
        Me.mnuOptions.Text = "Options"
        '
        'mnuBackColor
        '
        Me.mnuBackColor.Index = 0
        Me.mnuBackColor.Text = "Change Background Color"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.Text = "Help"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(328, 232)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 168)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label11.Location = New System.Drawing.Point(260, 475)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(196, 12)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "(C) Copyrights 2011, Example Studio, Jane Doe"
        '
        'MainMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(720, 496)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.numMinutes)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRight)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chklstVerbs)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbxGroup)
        Me.Controls.Add(Me.numWrong)
        Me.Controls.Add(Me.numGiveUp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cbxSubGroup)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numTries)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.numRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWrong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGiveUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.numMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbxGroup As System.Windows.Forms.ComboBox
    Friend WithEvents chklstVerbs As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkForm1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkForm2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkForm3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkForm4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents numWrong As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGiveUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkLetters As System.Windows.Forms.CheckBox
    Friend WithEvents chkStack As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents chkTime As System.Windows.Forms.CheckBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbxSubGroup As System.Windows.Forms.ComboBox
    Friend WithEvents numTries As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBackColor As System.Windows.Forms.MenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
End Class
