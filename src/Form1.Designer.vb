<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.gbxKeyboard = New System.Windows.Forms.GroupBox()
        Me.lblClear = New System.Windows.Forms.Label()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.lblEquals = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.gbxActions = New System.Windows.Forms.GroupBox()
        Me.btnTeam = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.gbxQuestions = New System.Windows.Forms.GroupBox()
        Me.lblQuestion36 = New System.Windows.Forms.Label()
        Me.lblQuestion35 = New System.Windows.Forms.Label()
        Me.lblQuestion34 = New System.Windows.Forms.Label()
        Me.lblQuestion33 = New System.Windows.Forms.Label()
        Me.lblQuestion32 = New System.Windows.Forms.Label()
        Me.lblQuestion31 = New System.Windows.Forms.Label()
        Me.lblQuestion30 = New System.Windows.Forms.Label()
        Me.lblQuestion29 = New System.Windows.Forms.Label()
        Me.lblQuestion28 = New System.Windows.Forms.Label()
        Me.lblQuestion27 = New System.Windows.Forms.Label()
        Me.lblQuestion26 = New System.Windows.Forms.Label()
        Me.lblQuestion25 = New System.Windows.Forms.Label()
        Me.lblQuestion24 = New System.Windows.Forms.Label()
        Me.lblQuestion23 = New System.Windows.Forms.Label()
        Me.lblQuestion22 = New System.Windows.Forms.Label()
        Me.lblQuestion21 = New System.Windows.Forms.Label()
        Me.lblQuestion20 = New System.Windows.Forms.Label()
        Me.lblQuestion19 = New System.Windows.Forms.Label()
        Me.lblQuestion18 = New System.Windows.Forms.Label()
        Me.lblQuestion17 = New System.Windows.Forms.Label()
        Me.lblQuestion16 = New System.Windows.Forms.Label()
        Me.lblQuestion15 = New System.Windows.Forms.Label()
        Me.lblQuestion14 = New System.Windows.Forms.Label()
        Me.lblQuestion13 = New System.Windows.Forms.Label()
        Me.lblQuestion12 = New System.Windows.Forms.Label()
        Me.lblQuestion11 = New System.Windows.Forms.Label()
        Me.lblQuestion10 = New System.Windows.Forms.Label()
        Me.lblQuestion9 = New System.Windows.Forms.Label()
        Me.lblQuestion8 = New System.Windows.Forms.Label()
        Me.lblQuestion7 = New System.Windows.Forms.Label()
        Me.lblQuestion6 = New System.Windows.Forms.Label()
        Me.lblQuestion5 = New System.Windows.Forms.Label()
        Me.lblQuestion4 = New System.Windows.Forms.Label()
        Me.lblQuestion3 = New System.Windows.Forms.Label()
        Me.lblQuestion2 = New System.Windows.Forms.Label()
        Me.lblQuestion1 = New System.Windows.Forms.Label()
        Me.gbxDisplayQuestion = New System.Windows.Forms.GroupBox()
        Me.lblTimeLabel = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblDisplayQuestionLabel = New System.Windows.Forms.Label()
        Me.lblTeamNumberLabel = New System.Windows.Forms.Label()
        Me.lblTeamNumber = New System.Windows.Forms.Label()
        Me.lblDisplayQuestion = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gbxSettings = New System.Windows.Forms.GroupBox()
        Me.cbxPrimex = New System.Windows.Forms.CheckBox()
        Me.cbxPrime = New System.Windows.Forms.CheckBox()
        Me.cbxEquations = New System.Windows.Forms.CheckBox()
        Me.cbxHCF = New System.Windows.Forms.CheckBox()
        Me.cbxLCM = New System.Windows.Forms.CheckBox()
        Me.cbxSubtract = New System.Windows.Forms.CheckBox()
        Me.cbxMultiply = New System.Windows.Forms.CheckBox()
        Me.cbxDivide = New System.Windows.Forms.CheckBox()
        Me.cbxAdd = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.lblLevelDisplay = New System.Windows.Forms.Label()
        Me.lblLevelSetting = New System.Windows.Forms.Label()
        Me.vsbLevel = New System.Windows.Forms.VScrollBar()
        Me.lblTimeDisplay = New System.Windows.Forms.Label()
        Me.lblTimeSetting = New System.Windows.Forms.Label()
        Me.vsbTime = New System.Windows.Forms.VScrollBar()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.gbxKeyboard.SuspendLayout()
        Me.gbxActions.SuspendLayout()
        Me.gbxQuestions.SuspendLayout()
        Me.gbxDisplayQuestion.SuspendLayout()
        Me.gbxSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxKeyboard
        '
        Me.gbxKeyboard.BackColor = System.Drawing.Color.Black
        Me.gbxKeyboard.Controls.Add(Me.lblClear)
        Me.gbxKeyboard.Controls.Add(Me.lblDisplay)
        Me.gbxKeyboard.Controls.Add(Me.lbl0)
        Me.gbxKeyboard.Controls.Add(Me.lblEquals)
        Me.gbxKeyboard.Controls.Add(Me.lbl1)
        Me.gbxKeyboard.Controls.Add(Me.lbl2)
        Me.gbxKeyboard.Controls.Add(Me.lbl3)
        Me.gbxKeyboard.Controls.Add(Me.lbl4)
        Me.gbxKeyboard.Controls.Add(Me.lbl5)
        Me.gbxKeyboard.Controls.Add(Me.lbl6)
        Me.gbxKeyboard.Controls.Add(Me.lbl7)
        Me.gbxKeyboard.Controls.Add(Me.lbl8)
        Me.gbxKeyboard.Controls.Add(Me.lbl9)
        Me.gbxKeyboard.Enabled = False
        Me.gbxKeyboard.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxKeyboard.ForeColor = System.Drawing.Color.Yellow
        Me.gbxKeyboard.Location = New System.Drawing.Point(959, 3)
        Me.gbxKeyboard.Name = "gbxKeyboard"
        Me.gbxKeyboard.Size = New System.Drawing.Size(322, 606)
        Me.gbxKeyboard.TabIndex = 1
        Me.gbxKeyboard.TabStop = False
        Me.gbxKeyboard.Text = "Keyboard"
        '
        'lblClear
        '
        Me.lblClear.AutoSize = True
        Me.lblClear.BackColor = System.Drawing.Color.Yellow
        Me.lblClear.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClear.ForeColor = System.Drawing.Color.Black
        Me.lblClear.Location = New System.Drawing.Point(123, 491)
        Me.lblClear.Name = "lblClear"
        Me.lblClear.Size = New System.Drawing.Size(77, 90)
        Me.lblClear.TabIndex = 13
        Me.lblClear.Tag = "2"
        Me.lblClear.Text = "C"
        '
        'lblDisplay
        '
        Me.lblDisplay.BackColor = System.Drawing.Color.LightGreen
        Me.lblDisplay.Enabled = False
        Me.lblDisplay.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplay.ForeColor = System.Drawing.Color.Black
        Me.lblDisplay.Location = New System.Drawing.Point(17, 28)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(290, 94)
        Me.lblDisplay.TabIndex = 12
        Me.lblDisplay.Tag = "0"
        Me.lblDisplay.Text = "0"
        Me.lblDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.BackColor = System.Drawing.Color.Yellow
        Me.lbl0.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0.ForeColor = System.Drawing.Color.Black
        Me.lbl0.Location = New System.Drawing.Point(17, 491)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(77, 90)
        Me.lbl0.TabIndex = 11
        Me.lbl0.Tag = "0"
        Me.lbl0.Text = "0"
        '
        'lblEquals
        '
        Me.lblEquals.BackColor = System.Drawing.Color.Yellow
        Me.lblEquals.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals.ForeColor = System.Drawing.Color.Black
        Me.lblEquals.Location = New System.Drawing.Point(229, 491)
        Me.lblEquals.Name = "lblEquals"
        Me.lblEquals.Size = New System.Drawing.Size(78, 90)
        Me.lblEquals.TabIndex = 10
        Me.lblEquals.Text = "="
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Yellow
        Me.lbl1.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Black
        Me.lbl1.Location = New System.Drawing.Point(20, 376)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(77, 90)
        Me.lbl1.TabIndex = 8
        Me.lbl1.Tag = "1"
        Me.lbl1.Text = "1"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Yellow
        Me.lbl2.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.Black
        Me.lbl2.Location = New System.Drawing.Point(123, 376)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(77, 90)
        Me.lbl2.TabIndex = 7
        Me.lbl2.Tag = "2"
        Me.lbl2.Text = "2"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.BackColor = System.Drawing.Color.Yellow
        Me.lbl3.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.Black
        Me.lbl3.Location = New System.Drawing.Point(230, 376)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(77, 90)
        Me.lbl3.TabIndex = 6
        Me.lbl3.Tag = "3"
        Me.lbl3.Text = "3"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.BackColor = System.Drawing.Color.Yellow
        Me.lbl4.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.Black
        Me.lbl4.Location = New System.Drawing.Point(20, 258)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(77, 90)
        Me.lbl4.TabIndex = 5
        Me.lbl4.Tag = "4"
        Me.lbl4.Text = "4"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.BackColor = System.Drawing.Color.Yellow
        Me.lbl5.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.Black
        Me.lbl5.Location = New System.Drawing.Point(123, 258)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(77, 90)
        Me.lbl5.TabIndex = 4
        Me.lbl5.Tag = "5"
        Me.lbl5.Text = "5"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.BackColor = System.Drawing.Color.Yellow
        Me.lbl6.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.Black
        Me.lbl6.Location = New System.Drawing.Point(230, 258)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(77, 90)
        Me.lbl6.TabIndex = 3
        Me.lbl6.Tag = "6"
        Me.lbl6.Text = "6"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.BackColor = System.Drawing.Color.Yellow
        Me.lbl7.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.Black
        Me.lbl7.Location = New System.Drawing.Point(20, 143)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(77, 90)
        Me.lbl7.TabIndex = 2
        Me.lbl7.Tag = "7"
        Me.lbl7.Text = "7"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.BackColor = System.Drawing.Color.Yellow
        Me.lbl8.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.Black
        Me.lbl8.Location = New System.Drawing.Point(123, 143)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(77, 90)
        Me.lbl8.TabIndex = 1
        Me.lbl8.Tag = "8"
        Me.lbl8.Text = "8"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.BackColor = System.Drawing.Color.Yellow
        Me.lbl9.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.Black
        Me.lbl9.Location = New System.Drawing.Point(230, 143)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(77, 90)
        Me.lbl9.TabIndex = 0
        Me.lbl9.Tag = "9"
        Me.lbl9.Text = "9"
        '
        'gbxActions
        '
        Me.gbxActions.BackColor = System.Drawing.Color.Black
        Me.gbxActions.Controls.Add(Me.btnTeam)
        Me.gbxActions.Controls.Add(Me.btnFinish)
        Me.gbxActions.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxActions.ForeColor = System.Drawing.Color.Yellow
        Me.gbxActions.Location = New System.Drawing.Point(959, 615)
        Me.gbxActions.Name = "gbxActions"
        Me.gbxActions.Size = New System.Drawing.Size(322, 114)
        Me.gbxActions.TabIndex = 2
        Me.gbxActions.TabStop = False
        Me.gbxActions.Text = "Actions"
        '
        'btnTeam
        '
        Me.btnTeam.Enabled = False
        Me.btnTeam.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTeam.ForeColor = System.Drawing.Color.Black
        Me.btnTeam.Location = New System.Drawing.Point(32, 29)
        Me.btnTeam.Name = "btnTeam"
        Me.btnTeam.Size = New System.Drawing.Size(114, 58)
        Me.btnTeam.TabIndex = 1
        Me.btnTeam.Text = "Team"
        Me.btnTeam.UseVisualStyleBackColor = True
        '
        'btnFinish
        '
        Me.btnFinish.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinish.ForeColor = System.Drawing.Color.Black
        Me.btnFinish.Location = New System.Drawing.Point(166, 29)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(114, 58)
        Me.btnFinish.TabIndex = 3
        Me.btnFinish.Text = "Finish"
        Me.btnFinish.UseVisualStyleBackColor = True
        '
        'gbxQuestions
        '
        Me.gbxQuestions.BackColor = System.Drawing.Color.Black
        Me.gbxQuestions.Controls.Add(Me.lblQuestion36)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion35)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion34)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion33)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion32)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion31)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion30)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion29)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion28)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion27)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion26)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion25)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion24)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion23)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion22)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion21)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion20)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion19)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion18)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion17)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion16)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion15)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion14)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion13)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion12)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion11)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion10)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion9)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion8)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion7)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion6)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion5)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion4)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion3)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion2)
        Me.gbxQuestions.Controls.Add(Me.lblQuestion1)
        Me.gbxQuestions.Enabled = False
        Me.gbxQuestions.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxQuestions.ForeColor = System.Drawing.Color.Yellow
        Me.gbxQuestions.Location = New System.Drawing.Point(12, 3)
        Me.gbxQuestions.Name = "gbxQuestions"
        Me.gbxQuestions.Size = New System.Drawing.Size(816, 606)
        Me.gbxQuestions.TabIndex = 3
        Me.gbxQuestions.TabStop = False
        Me.gbxQuestions.Text = "Questions"
        '
        'lblQuestion36
        '
        Me.lblQuestion36.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion36.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion36.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion36.Location = New System.Drawing.Point(679, 507)
        Me.lblQuestion36.Name = "lblQuestion36"
        Me.lblQuestion36.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion36.TabIndex = 36
        Me.lblQuestion36.Tag = "36"
        Me.lblQuestion36.Text = "61"
        Me.lblQuestion36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion35
        '
        Me.lblQuestion35.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion35.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion35.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion35.Location = New System.Drawing.Point(548, 507)
        Me.lblQuestion35.Name = "lblQuestion35"
        Me.lblQuestion35.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion35.TabIndex = 35
        Me.lblQuestion35.Tag = "35"
        Me.lblQuestion35.Text = "51"
        Me.lblQuestion35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion34
        '
        Me.lblQuestion34.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion34.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion34.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion34.Location = New System.Drawing.Point(417, 507)
        Me.lblQuestion34.Name = "lblQuestion34"
        Me.lblQuestion34.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion34.TabIndex = 34
        Me.lblQuestion34.Tag = "34"
        Me.lblQuestion34.Text = "41"
        Me.lblQuestion34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion33
        '
        Me.lblQuestion33.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion33.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion33.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion33.Location = New System.Drawing.Point(281, 507)
        Me.lblQuestion33.Name = "lblQuestion33"
        Me.lblQuestion33.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion33.TabIndex = 33
        Me.lblQuestion33.Tag = "33"
        Me.lblQuestion33.Text = "31"
        Me.lblQuestion33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion32
        '
        Me.lblQuestion32.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion32.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion32.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion32.Location = New System.Drawing.Point(147, 507)
        Me.lblQuestion32.Name = "lblQuestion32"
        Me.lblQuestion32.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion32.TabIndex = 32
        Me.lblQuestion32.Tag = "32"
        Me.lblQuestion32.Text = "21"
        Me.lblQuestion32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion31
        '
        Me.lblQuestion31.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion31.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion31.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion31.Location = New System.Drawing.Point(15, 507)
        Me.lblQuestion31.Name = "lblQuestion31"
        Me.lblQuestion31.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion31.TabIndex = 31
        Me.lblQuestion31.Tag = "31"
        Me.lblQuestion31.Text = "11"
        Me.lblQuestion31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion30
        '
        Me.lblQuestion30.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion30.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion30.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion30.Location = New System.Drawing.Point(679, 413)
        Me.lblQuestion30.Name = "lblQuestion30"
        Me.lblQuestion30.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion30.TabIndex = 30
        Me.lblQuestion30.Tag = "30"
        Me.lblQuestion30.Text = "62"
        Me.lblQuestion30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion29
        '
        Me.lblQuestion29.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion29.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion29.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion29.Location = New System.Drawing.Point(548, 413)
        Me.lblQuestion29.Name = "lblQuestion29"
        Me.lblQuestion29.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion29.TabIndex = 29
        Me.lblQuestion29.Tag = "29"
        Me.lblQuestion29.Text = "52"
        Me.lblQuestion29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion28
        '
        Me.lblQuestion28.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion28.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion28.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion28.Location = New System.Drawing.Point(417, 413)
        Me.lblQuestion28.Name = "lblQuestion28"
        Me.lblQuestion28.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion28.TabIndex = 28
        Me.lblQuestion28.Tag = "28"
        Me.lblQuestion28.Text = "42"
        Me.lblQuestion28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion27
        '
        Me.lblQuestion27.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion27.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion27.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion27.Location = New System.Drawing.Point(281, 413)
        Me.lblQuestion27.Name = "lblQuestion27"
        Me.lblQuestion27.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion27.TabIndex = 27
        Me.lblQuestion27.Tag = "27"
        Me.lblQuestion27.Text = "32"
        Me.lblQuestion27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion26
        '
        Me.lblQuestion26.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion26.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion26.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion26.Location = New System.Drawing.Point(147, 413)
        Me.lblQuestion26.Name = "lblQuestion26"
        Me.lblQuestion26.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion26.TabIndex = 26
        Me.lblQuestion26.Tag = "26"
        Me.lblQuestion26.Text = "22"
        Me.lblQuestion26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion25
        '
        Me.lblQuestion25.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion25.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion25.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion25.Location = New System.Drawing.Point(15, 413)
        Me.lblQuestion25.Name = "lblQuestion25"
        Me.lblQuestion25.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion25.TabIndex = 25
        Me.lblQuestion25.Tag = "25"
        Me.lblQuestion25.Text = "12"
        Me.lblQuestion25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion24
        '
        Me.lblQuestion24.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion24.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion24.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion24.Location = New System.Drawing.Point(679, 316)
        Me.lblQuestion24.Name = "lblQuestion24"
        Me.lblQuestion24.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion24.TabIndex = 24
        Me.lblQuestion24.Tag = "24"
        Me.lblQuestion24.Text = "63"
        Me.lblQuestion24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion23
        '
        Me.lblQuestion23.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion23.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion23.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion23.Location = New System.Drawing.Point(548, 316)
        Me.lblQuestion23.Name = "lblQuestion23"
        Me.lblQuestion23.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion23.TabIndex = 23
        Me.lblQuestion23.Tag = "23"
        Me.lblQuestion23.Text = "53"
        Me.lblQuestion23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion22
        '
        Me.lblQuestion22.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion22.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion22.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion22.Location = New System.Drawing.Point(417, 316)
        Me.lblQuestion22.Name = "lblQuestion22"
        Me.lblQuestion22.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion22.TabIndex = 22
        Me.lblQuestion22.Tag = "22"
        Me.lblQuestion22.Text = "43"
        Me.lblQuestion22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion21
        '
        Me.lblQuestion21.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion21.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion21.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion21.Location = New System.Drawing.Point(281, 316)
        Me.lblQuestion21.Name = "lblQuestion21"
        Me.lblQuestion21.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion21.TabIndex = 21
        Me.lblQuestion21.Tag = "21"
        Me.lblQuestion21.Text = "33"
        Me.lblQuestion21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion20
        '
        Me.lblQuestion20.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion20.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion20.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion20.Location = New System.Drawing.Point(147, 316)
        Me.lblQuestion20.Name = "lblQuestion20"
        Me.lblQuestion20.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion20.TabIndex = 20
        Me.lblQuestion20.Tag = "20"
        Me.lblQuestion20.Text = "23"
        Me.lblQuestion20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion19
        '
        Me.lblQuestion19.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion19.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion19.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion19.Location = New System.Drawing.Point(15, 316)
        Me.lblQuestion19.Name = "lblQuestion19"
        Me.lblQuestion19.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion19.TabIndex = 19
        Me.lblQuestion19.Tag = "19"
        Me.lblQuestion19.Text = "13"
        Me.lblQuestion19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion18
        '
        Me.lblQuestion18.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion18.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion18.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion18.Location = New System.Drawing.Point(679, 220)
        Me.lblQuestion18.Name = "lblQuestion18"
        Me.lblQuestion18.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion18.TabIndex = 18
        Me.lblQuestion18.Tag = "18"
        Me.lblQuestion18.Text = "64"
        Me.lblQuestion18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion17
        '
        Me.lblQuestion17.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion17.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion17.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion17.Location = New System.Drawing.Point(548, 220)
        Me.lblQuestion17.Name = "lblQuestion17"
        Me.lblQuestion17.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion17.TabIndex = 17
        Me.lblQuestion17.Tag = "17"
        Me.lblQuestion17.Text = "54"
        Me.lblQuestion17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion16
        '
        Me.lblQuestion16.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion16.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion16.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion16.Location = New System.Drawing.Point(417, 220)
        Me.lblQuestion16.Name = "lblQuestion16"
        Me.lblQuestion16.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion16.TabIndex = 16
        Me.lblQuestion16.Tag = "16"
        Me.lblQuestion16.Text = "44"
        Me.lblQuestion16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion15
        '
        Me.lblQuestion15.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion15.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion15.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion15.Location = New System.Drawing.Point(281, 220)
        Me.lblQuestion15.Name = "lblQuestion15"
        Me.lblQuestion15.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion15.TabIndex = 15
        Me.lblQuestion15.Tag = "15"
        Me.lblQuestion15.Text = "34"
        Me.lblQuestion15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion14
        '
        Me.lblQuestion14.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion14.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion14.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion14.Location = New System.Drawing.Point(147, 220)
        Me.lblQuestion14.Name = "lblQuestion14"
        Me.lblQuestion14.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion14.TabIndex = 14
        Me.lblQuestion14.Tag = "14"
        Me.lblQuestion14.Text = "24"
        Me.lblQuestion14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion13
        '
        Me.lblQuestion13.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion13.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion13.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion13.Location = New System.Drawing.Point(15, 220)
        Me.lblQuestion13.Name = "lblQuestion13"
        Me.lblQuestion13.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion13.TabIndex = 13
        Me.lblQuestion13.Tag = "13"
        Me.lblQuestion13.Text = "14"
        Me.lblQuestion13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion12
        '
        Me.lblQuestion12.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion12.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion12.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion12.Location = New System.Drawing.Point(679, 124)
        Me.lblQuestion12.Name = "lblQuestion12"
        Me.lblQuestion12.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion12.TabIndex = 12
        Me.lblQuestion12.Tag = "12"
        Me.lblQuestion12.Text = "65"
        Me.lblQuestion12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion11
        '
        Me.lblQuestion11.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion11.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion11.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion11.Location = New System.Drawing.Point(548, 124)
        Me.lblQuestion11.Name = "lblQuestion11"
        Me.lblQuestion11.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion11.TabIndex = 11
        Me.lblQuestion11.Tag = "11"
        Me.lblQuestion11.Text = "55"
        Me.lblQuestion11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion10
        '
        Me.lblQuestion10.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion10.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion10.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion10.Location = New System.Drawing.Point(417, 124)
        Me.lblQuestion10.Name = "lblQuestion10"
        Me.lblQuestion10.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion10.TabIndex = 10
        Me.lblQuestion10.Tag = "10"
        Me.lblQuestion10.Text = "45"
        Me.lblQuestion10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion9
        '
        Me.lblQuestion9.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion9.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion9.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion9.Location = New System.Drawing.Point(281, 124)
        Me.lblQuestion9.Name = "lblQuestion9"
        Me.lblQuestion9.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion9.TabIndex = 9
        Me.lblQuestion9.Tag = "9"
        Me.lblQuestion9.Text = "35"
        Me.lblQuestion9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion8
        '
        Me.lblQuestion8.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion8.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion8.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion8.Location = New System.Drawing.Point(147, 124)
        Me.lblQuestion8.Name = "lblQuestion8"
        Me.lblQuestion8.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion8.TabIndex = 8
        Me.lblQuestion8.Tag = "8"
        Me.lblQuestion8.Text = "25"
        Me.lblQuestion8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion7
        '
        Me.lblQuestion7.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion7.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion7.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion7.Location = New System.Drawing.Point(15, 124)
        Me.lblQuestion7.Name = "lblQuestion7"
        Me.lblQuestion7.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion7.TabIndex = 7
        Me.lblQuestion7.Tag = "7"
        Me.lblQuestion7.Text = "15"
        Me.lblQuestion7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion6
        '
        Me.lblQuestion6.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion6.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion6.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion6.Location = New System.Drawing.Point(679, 28)
        Me.lblQuestion6.Name = "lblQuestion6"
        Me.lblQuestion6.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion6.TabIndex = 6
        Me.lblQuestion6.Tag = "6"
        Me.lblQuestion6.Text = "66"
        Me.lblQuestion6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion5
        '
        Me.lblQuestion5.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion5.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion5.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion5.Location = New System.Drawing.Point(548, 28)
        Me.lblQuestion5.Name = "lblQuestion5"
        Me.lblQuestion5.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion5.TabIndex = 5
        Me.lblQuestion5.Tag = "5"
        Me.lblQuestion5.Text = "56"
        Me.lblQuestion5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion4
        '
        Me.lblQuestion4.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion4.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion4.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion4.Location = New System.Drawing.Point(417, 28)
        Me.lblQuestion4.Name = "lblQuestion4"
        Me.lblQuestion4.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion4.TabIndex = 4
        Me.lblQuestion4.Tag = "4"
        Me.lblQuestion4.Text = "46"
        Me.lblQuestion4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion3
        '
        Me.lblQuestion3.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion3.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion3.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion3.Location = New System.Drawing.Point(281, 28)
        Me.lblQuestion3.Name = "lblQuestion3"
        Me.lblQuestion3.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion3.TabIndex = 3
        Me.lblQuestion3.Tag = "3"
        Me.lblQuestion3.Text = "36"
        Me.lblQuestion3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion2
        '
        Me.lblQuestion2.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion2.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion2.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion2.Location = New System.Drawing.Point(147, 28)
        Me.lblQuestion2.Name = "lblQuestion2"
        Me.lblQuestion2.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion2.TabIndex = 2
        Me.lblQuestion2.Tag = "2"
        Me.lblQuestion2.Text = "26"
        Me.lblQuestion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuestion1
        '
        Me.lblQuestion1.BackColor = System.Drawing.Color.Yellow
        Me.lblQuestion1.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion1.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion1.Location = New System.Drawing.Point(15, 28)
        Me.lblQuestion1.Name = "lblQuestion1"
        Me.lblQuestion1.Size = New System.Drawing.Size(115, 83)
        Me.lblQuestion1.TabIndex = 0
        Me.lblQuestion1.Tag = "1"
        Me.lblQuestion1.Text = "16"
        Me.lblQuestion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxDisplayQuestion
        '
        Me.gbxDisplayQuestion.BackColor = System.Drawing.Color.Black
        Me.gbxDisplayQuestion.Controls.Add(Me.lblTimeLabel)
        Me.gbxDisplayQuestion.Controls.Add(Me.lblTime)
        Me.gbxDisplayQuestion.Controls.Add(Me.lblDisplayQuestionLabel)
        Me.gbxDisplayQuestion.Controls.Add(Me.lblTeamNumberLabel)
        Me.gbxDisplayQuestion.Controls.Add(Me.lblTeamNumber)
        Me.gbxDisplayQuestion.Controls.Add(Me.lblDisplayQuestion)
        Me.gbxDisplayQuestion.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxDisplayQuestion.ForeColor = System.Drawing.Color.Yellow
        Me.gbxDisplayQuestion.Location = New System.Drawing.Point(12, 615)
        Me.gbxDisplayQuestion.Name = "gbxDisplayQuestion"
        Me.gbxDisplayQuestion.Size = New System.Drawing.Size(941, 114)
        Me.gbxDisplayQuestion.TabIndex = 4
        Me.gbxDisplayQuestion.TabStop = False
        Me.gbxDisplayQuestion.Text = "Question"
        '
        'lblTimeLabel
        '
        Me.lblTimeLabel.AutoSize = True
        Me.lblTimeLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeLabel.Location = New System.Drawing.Point(860, 26)
        Me.lblTimeLabel.Name = "lblTimeLabel"
        Me.lblTimeLabel.Size = New System.Drawing.Size(64, 18)
        Me.lblTimeLabel.TabIndex = 5
        Me.lblTimeLabel.Text = "Time left"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(868, 42)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(54, 45)
        Me.lblTime.TabIndex = 4
        Me.lblTime.Text = "10"
        '
        'lblDisplayQuestionLabel
        '
        Me.lblDisplayQuestionLabel.AutoSize = True
        Me.lblDisplayQuestionLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayQuestionLabel.Location = New System.Drawing.Point(64, 25)
        Me.lblDisplayQuestionLabel.Name = "lblDisplayQuestionLabel"
        Me.lblDisplayQuestionLabel.Size = New System.Drawing.Size(62, 18)
        Me.lblDisplayQuestionLabel.TabIndex = 3
        Me.lblDisplayQuestionLabel.Text = "Question"
        '
        'lblTeamNumberLabel
        '
        Me.lblTeamNumberLabel.AutoSize = True
        Me.lblTeamNumberLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeamNumberLabel.Location = New System.Drawing.Point(18, 25)
        Me.lblTeamNumberLabel.Name = "lblTeamNumberLabel"
        Me.lblTeamNumberLabel.Size = New System.Drawing.Size(40, 18)
        Me.lblTeamNumberLabel.TabIndex = 2
        Me.lblTeamNumberLabel.Text = "Team"
        '
        'lblTeamNumber
        '
        Me.lblTeamNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTeamNumber.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeamNumber.ForeColor = System.Drawing.Color.Black
        Me.lblTeamNumber.Location = New System.Drawing.Point(15, 44)
        Me.lblTeamNumber.Name = "lblTeamNumber"
        Me.lblTeamNumber.Size = New System.Drawing.Size(43, 41)
        Me.lblTeamNumber.TabIndex = 1
        Me.lblTeamNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDisplayQuestion
        '
        Me.lblDisplayQuestion.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblDisplayQuestion.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayQuestion.ForeColor = System.Drawing.Color.Black
        Me.lblDisplayQuestion.Location = New System.Drawing.Point(64, 44)
        Me.lblDisplayQuestion.Name = "lblDisplayQuestion"
        Me.lblDisplayQuestion.Size = New System.Drawing.Size(780, 41)
        Me.lblDisplayQuestion.TabIndex = 0
        Me.lblDisplayQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'gbxSettings
        '
        Me.gbxSettings.BackColor = System.Drawing.Color.Black
        Me.gbxSettings.Controls.Add(Me.cbxPrimex)
        Me.gbxSettings.Controls.Add(Me.cbxPrime)
        Me.gbxSettings.Controls.Add(Me.cbxEquations)
        Me.gbxSettings.Controls.Add(Me.cbxHCF)
        Me.gbxSettings.Controls.Add(Me.cbxLCM)
        Me.gbxSettings.Controls.Add(Me.cbxSubtract)
        Me.gbxSettings.Controls.Add(Me.cbxMultiply)
        Me.gbxSettings.Controls.Add(Me.cbxDivide)
        Me.gbxSettings.Controls.Add(Me.cbxAdd)
        Me.gbxSettings.Controls.Add(Me.btnStart)
        Me.gbxSettings.Controls.Add(Me.lblLevelDisplay)
        Me.gbxSettings.Controls.Add(Me.lblLevelSetting)
        Me.gbxSettings.Controls.Add(Me.vsbLevel)
        Me.gbxSettings.Controls.Add(Me.lblTimeDisplay)
        Me.gbxSettings.Controls.Add(Me.lblTimeSetting)
        Me.gbxSettings.Controls.Add(Me.vsbTime)
        Me.gbxSettings.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxSettings.ForeColor = System.Drawing.Color.Yellow
        Me.gbxSettings.Location = New System.Drawing.Point(834, 3)
        Me.gbxSettings.Name = "gbxSettings"
        Me.gbxSettings.Size = New System.Drawing.Size(119, 510)
        Me.gbxSettings.TabIndex = 6
        Me.gbxSettings.TabStop = False
        Me.gbxSettings.Text = "Settings"
        '
        'cbxPrimex
        '
        Me.cbxPrimex.AutoSize = True
        Me.cbxPrimex.Location = New System.Drawing.Point(12, 405)
        Me.cbxPrimex.Name = "cbxPrimex"
        Me.cbxPrimex.Size = New System.Drawing.Size(83, 27)
        Me.cbxPrimex.TabIndex = 22
        Me.cbxPrimex.Text = "Prime x"
        Me.cbxPrimex.UseVisualStyleBackColor = True
        '
        'cbxPrime
        '
        Me.cbxPrime.AutoSize = True
        Me.cbxPrime.Location = New System.Drawing.Point(13, 376)
        Me.cbxPrime.Name = "cbxPrime"
        Me.cbxPrime.Size = New System.Drawing.Size(82, 27)
        Me.cbxPrime.TabIndex = 21
        Me.cbxPrime.Text = "Prime +"
        Me.cbxPrime.UseVisualStyleBackColor = True
        '
        'cbxEquations
        '
        Me.cbxEquations.AutoSize = True
        Me.cbxEquations.Location = New System.Drawing.Point(14, 343)
        Me.cbxEquations.Name = "cbxEquations"
        Me.cbxEquations.Size = New System.Drawing.Size(98, 27)
        Me.cbxEquations.TabIndex = 20
        Me.cbxEquations.Text = "Equations"
        Me.cbxEquations.UseVisualStyleBackColor = True
        '
        'cbxHCF
        '
        Me.cbxHCF.AutoSize = True
        Me.cbxHCF.Location = New System.Drawing.Point(14, 310)
        Me.cbxHCF.Name = "cbxHCF"
        Me.cbxHCF.Size = New System.Drawing.Size(61, 27)
        Me.cbxHCF.TabIndex = 19
        Me.cbxHCF.Text = "HCF"
        Me.cbxHCF.UseVisualStyleBackColor = True
        '
        'cbxLCM
        '
        Me.cbxLCM.AutoSize = True
        Me.cbxLCM.Location = New System.Drawing.Point(14, 280)
        Me.cbxLCM.Name = "cbxLCM"
        Me.cbxLCM.Size = New System.Drawing.Size(63, 27)
        Me.cbxLCM.TabIndex = 18
        Me.cbxLCM.Text = "LCM"
        Me.cbxLCM.UseVisualStyleBackColor = True
        '
        'cbxSubtract
        '
        Me.cbxSubtract.AutoSize = True
        Me.cbxSubtract.Location = New System.Drawing.Point(56, 220)
        Me.cbxSubtract.Name = "cbxSubtract"
        Me.cbxSubtract.Size = New System.Drawing.Size(36, 27)
        Me.cbxSubtract.TabIndex = 17
        Me.cbxSubtract.Text = "-"
        Me.cbxSubtract.UseVisualStyleBackColor = True
        '
        'cbxMultiply
        '
        Me.cbxMultiply.AutoSize = True
        Me.cbxMultiply.Location = New System.Drawing.Point(14, 247)
        Me.cbxMultiply.Name = "cbxMultiply"
        Me.cbxMultiply.Size = New System.Drawing.Size(38, 27)
        Me.cbxMultiply.TabIndex = 16
        Me.cbxMultiply.Text = "x"
        Me.cbxMultiply.UseVisualStyleBackColor = True
        '
        'cbxDivide
        '
        Me.cbxDivide.AutoSize = True
        Me.cbxDivide.Location = New System.Drawing.Point(56, 247)
        Me.cbxDivide.Name = "cbxDivide"
        Me.cbxDivide.Size = New System.Drawing.Size(38, 27)
        Me.cbxDivide.TabIndex = 15
        Me.cbxDivide.Text = "/"
        Me.cbxDivide.UseVisualStyleBackColor = True
        '
        'cbxAdd
        '
        Me.cbxAdd.AutoSize = True
        Me.cbxAdd.Checked = True
        Me.cbxAdd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxAdd.Location = New System.Drawing.Point(13, 220)
        Me.cbxAdd.Name = "cbxAdd"
        Me.cbxAdd.Size = New System.Drawing.Size(37, 27)
        Me.cbxAdd.TabIndex = 14
        Me.cbxAdd.Text = "+"
        Me.cbxAdd.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.Black
        Me.btnStart.Location = New System.Drawing.Point(6, 438)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(100, 58)
        Me.btnStart.TabIndex = 13
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'lblLevelDisplay
        '
        Me.lblLevelDisplay.AutoSize = True
        Me.lblLevelDisplay.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevelDisplay.Location = New System.Drawing.Point(48, 157)
        Me.lblLevelDisplay.Name = "lblLevelDisplay"
        Me.lblLevelDisplay.Size = New System.Drawing.Size(26, 33)
        Me.lblLevelDisplay.TabIndex = 12
        Me.lblLevelDisplay.Text = "1"
        '
        'lblLevelSetting
        '
        Me.lblLevelSetting.AutoSize = True
        Me.lblLevelSetting.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevelSetting.Location = New System.Drawing.Point(35, 124)
        Me.lblLevelSetting.Name = "lblLevelSetting"
        Me.lblLevelSetting.Size = New System.Drawing.Size(73, 33)
        Me.lblLevelSetting.TabIndex = 11
        Me.lblLevelSetting.Text = "Level"
        '
        'vsbLevel
        '
        Me.vsbLevel.LargeChange = 1
        Me.vsbLevel.Location = New System.Drawing.Point(14, 124)
        Me.vsbLevel.Maximum = 4
        Me.vsbLevel.Minimum = 1
        Me.vsbLevel.Name = "vsbLevel"
        Me.vsbLevel.Size = New System.Drawing.Size(21, 83)
        Me.vsbLevel.TabIndex = 10
        Me.vsbLevel.Value = 1
        '
        'lblTimeDisplay
        '
        Me.lblTimeDisplay.AutoSize = True
        Me.lblTimeDisplay.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeDisplay.Location = New System.Drawing.Point(48, 56)
        Me.lblTimeDisplay.Name = "lblTimeDisplay"
        Me.lblTimeDisplay.Size = New System.Drawing.Size(41, 33)
        Me.lblTimeDisplay.TabIndex = 8
        Me.lblTimeDisplay.Text = "10"
        '
        'lblTimeSetting
        '
        Me.lblTimeSetting.AutoSize = True
        Me.lblTimeSetting.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeSetting.Location = New System.Drawing.Point(37, 26)
        Me.lblTimeSetting.Name = "lblTimeSetting"
        Me.lblTimeSetting.Size = New System.Drawing.Size(69, 33)
        Me.lblTimeSetting.TabIndex = 7
        Me.lblTimeSetting.Text = "Time"
        '
        'vsbTime
        '
        Me.vsbTime.LargeChange = 1
        Me.vsbTime.Location = New System.Drawing.Point(14, 28)
        Me.vsbTime.Maximum = 30
        Me.vsbTime.Minimum = 5
        Me.vsbTime.Name = "vsbTime"
        Me.vsbTime.Size = New System.Drawing.Size(21, 83)
        Me.vsbTime.TabIndex = 6
        Me.vsbTime.Value = 10
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.Color.Black
        Me.lblResult.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Yellow
        Me.lblResult.Location = New System.Drawing.Point(841, 530)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(96, 79)
        Me.lblResult.TabIndex = 7
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1284, 762)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.gbxSettings)
        Me.Controls.Add(Me.gbxDisplayQuestion)
        Me.Controls.Add(Me.gbxQuestions)
        Me.Controls.Add(Me.gbxActions)
        Me.Controls.Add(Me.gbxKeyboard)
        Me.Name = "Form1"
        Me.Text = "Timed Out"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbxKeyboard.ResumeLayout(False)
        Me.gbxKeyboard.PerformLayout()
        Me.gbxActions.ResumeLayout(False)
        Me.gbxQuestions.ResumeLayout(False)
        Me.gbxDisplayQuestion.ResumeLayout(False)
        Me.gbxDisplayQuestion.PerformLayout()
        Me.gbxSettings.ResumeLayout(False)
        Me.gbxSettings.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxKeyboard As System.Windows.Forms.GroupBox
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents lblEquals As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lblClear As System.Windows.Forms.Label
    Friend WithEvents gbxActions As System.Windows.Forms.GroupBox
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents gbxQuestions As System.Windows.Forms.GroupBox
    Friend WithEvents lblQuestion36 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion35 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion34 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion33 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion32 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion31 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion30 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion29 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion28 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion27 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion26 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion25 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion24 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion23 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion22 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion21 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion20 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion19 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion18 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion17 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion16 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion15 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion14 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion13 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion12 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion11 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion10 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion9 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion8 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion7 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion6 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion5 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion4 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion3 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion2 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion1 As System.Windows.Forms.Label
    Friend WithEvents gbxDisplayQuestion As System.Windows.Forms.GroupBox
    Friend WithEvents lblDisplayQuestion As System.Windows.Forms.Label
    Friend WithEvents btnTeam As System.Windows.Forms.Button
    Friend WithEvents lblDisplayQuestionLabel As System.Windows.Forms.Label
    Friend WithEvents lblTeamNumberLabel As System.Windows.Forms.Label
    Friend WithEvents lblTeamNumber As System.Windows.Forms.Label
    Friend WithEvents lblTimeLabel As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents gbxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents lblTimeDisplay As System.Windows.Forms.Label
    Friend WithEvents lblTimeSetting As System.Windows.Forms.Label
    Friend WithEvents vsbTime As System.Windows.Forms.VScrollBar
    Friend WithEvents lblLevelSetting As System.Windows.Forms.Label
    Friend WithEvents vsbLevel As System.Windows.Forms.VScrollBar
    Friend WithEvents lblLevelDisplay As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents cbxSubtract As System.Windows.Forms.CheckBox
    Friend WithEvents cbxMultiply As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDivide As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAdd As System.Windows.Forms.CheckBox
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents cbxLCM As System.Windows.Forms.CheckBox
    Friend WithEvents cbxHCF As System.Windows.Forms.CheckBox
    Friend WithEvents cbxEquations As System.Windows.Forms.CheckBox
    Friend WithEvents cbxPrime As System.Windows.Forms.CheckBox
    Friend WithEvents cbxPrimex As System.Windows.Forms.CheckBox

End Class
