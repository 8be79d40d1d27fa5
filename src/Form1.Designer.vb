Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.lblTitle3 = New System.Windows.Forms.Label()
        Me.lblTitle4 = New System.Windows.Forms.Label()
        Me.timCountdown = New System.Windows.Forms.Timer(Me.components)
        Me.lblLevel1_4 = New System.Windows.Forms.Label()
        Me.lblLevel1_3 = New System.Windows.Forms.Label()
        Me.lblLevel1_2 = New System.Windows.Forms.Label()
        Me.lblLevel1_1 = New System.Windows.Forms.Label()
        Me.btnNextLevel2 = New System.Windows.Forms.Button()
        Me.btnReset1 = New System.Windows.Forms.Button()
        Me.lblLevel2_4 = New System.Windows.Forms.Label()
        Me.lblLevel2_3 = New System.Windows.Forms.Label()
        Me.lblLevel2_2 = New System.Windows.Forms.Label()
        Me.lblLevel2_1 = New System.Windows.Forms.Label()
        Me.btnReset2 = New System.Windows.Forms.Button()
        Me.lblLevel3_4 = New System.Windows.Forms.Label()
        Me.lblLevel3_3 = New System.Windows.Forms.Label()
        Me.lblLevel3_2 = New System.Windows.Forms.Label()
        Me.lblLevel3_1 = New System.Windows.Forms.Label()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.btnReset3 = New System.Windows.Forms.Button()
        Me.btnNextLevel4 = New System.Windows.Forms.Button()
        Me.btnNextLevel3 = New System.Windows.Forms.Button()
        Me.lblLevel4_1 = New System.Windows.Forms.Label()
        Me.lblLevel4_2 = New System.Windows.Forms.Label()
        Me.lblLevel4_3 = New System.Windows.Forms.Label()
        Me.lblLevel4_4 = New System.Windows.Forms.Label()
        Me.btnNextLevel5 = New System.Windows.Forms.Button()
        Me.btnReset4 = New System.Windows.Forms.Button()
        Me.btnReset5 = New System.Windows.Forms.Button()
        Me.btnNextLevel6 = New System.Windows.Forms.Button()
        Me.lblLevel5_1 = New System.Windows.Forms.Label()
        Me.lblLevel5_2 = New System.Windows.Forms.Label()
        Me.lblLevel5_3 = New System.Windows.Forms.Label()
        Me.lblLevel5_4 = New System.Windows.Forms.Label()
        Me.lblLevel6_1 = New System.Windows.Forms.Label()
        Me.lblLevel6_2 = New System.Windows.Forms.Label()
        Me.lblLevel6_3 = New System.Windows.Forms.Label()
        Me.lblLevel6_4 = New System.Windows.Forms.Label()
        Me.btnReset6 = New System.Windows.Forms.Button()
        Me.btnNextLevel7 = New System.Windows.Forms.Button()
        Me.btnReset7 = New System.Windows.Forms.Button()
        Me.btnNextLevel8 = New System.Windows.Forms.Button()
        Me.lblLevel7_1 = New System.Windows.Forms.Label()
        Me.lblLevel7_2 = New System.Windows.Forms.Label()
        Me.lblLevel7_3 = New System.Windows.Forms.Label()
        Me.lblLevel7_4 = New System.Windows.Forms.Label()
        Me.lblLevel8_1 = New System.Windows.Forms.Label()
        Me.lblLevel8_2 = New System.Windows.Forms.Label()
        Me.lblLevel8_3 = New System.Windows.Forms.Label()
        Me.lblLevel8_4 = New System.Windows.Forms.Label()
        Me.btnReset8 = New System.Windows.Forms.Button()
        Me.btnNextLevel9 = New System.Windows.Forms.Button()
        Me.lblLevel9_1 = New System.Windows.Forms.Label()
        Me.lblLevel9_2 = New System.Windows.Forms.Label()
        Me.lblLevel9_3 = New System.Windows.Forms.Label()
        Me.lblLevel9_4 = New System.Windows.Forms.Label()
        Me.btnReset9 = New System.Windows.Forms.Button()
        Me.btnNextLevel10 = New System.Windows.Forms.Button()
        Me.timLevel9_Ones = New System.Windows.Forms.Timer(Me.components)
        Me.btnReset10 = New System.Windows.Forms.Button()
        Me.btnNextLevel11 = New System.Windows.Forms.Button()
        Me.lblLevel10_1 = New System.Windows.Forms.Label()
        Me.lblLevel10_2 = New System.Windows.Forms.Label()
        Me.lblLevel10_3 = New System.Windows.Forms.Label()
        Me.lblLevel10_4 = New System.Windows.Forms.Label()
        Me.timLevel10_Tens = New System.Windows.Forms.Timer(Me.components)
        Me.timLevel10_Ones = New System.Windows.Forms.Timer(Me.components)
        Me.btnReset11 = New System.Windows.Forms.Button()
        Me.btnNextLevel12 = New System.Windows.Forms.Button()
        Me.lblLevel11_1 = New System.Windows.Forms.Label()
        Me.lblLevel11_2 = New System.Windows.Forms.Label()
        Me.lblLevel11_3 = New System.Windows.Forms.Label()
        Me.lblLevel11_4 = New System.Windows.Forms.Label()
        Me.timLevel11_Thousands = New System.Windows.Forms.Timer(Me.components)
        Me.lblLevel12_1 = New System.Windows.Forms.Label()
        Me.lblLevel12_2 = New System.Windows.Forms.Label()
        Me.lblLevel12_3 = New System.Windows.Forms.Label()
        Me.lblLevel12_4 = New System.Windows.Forms.Label()
        Me.btnReset12 = New System.Windows.Forms.Button()
        Me.btnNextLevel13 = New System.Windows.Forms.Button()
        Me.timLevel12_Hundreds = New System.Windows.Forms.Timer(Me.components)
        Me.lblLevel13_1 = New System.Windows.Forms.Label()
        Me.lblLevel13_2 = New System.Windows.Forms.Label()
        Me.lblLevel13_3 = New System.Windows.Forms.Label()
        Me.lblLevel13_4 = New System.Windows.Forms.Label()
        Me.btnReset13 = New System.Windows.Forms.Button()
        Me.btnNextLevel14 = New System.Windows.Forms.Button()
        Me.timLevel13_Thousands = New System.Windows.Forms.Timer(Me.components)
        Me.btnReset14 = New System.Windows.Forms.Button()
        Me.btnNextLevel15 = New System.Windows.Forms.Button()
        Me.lblLevel14_1 = New System.Windows.Forms.Label()
        Me.lblLevel14_2 = New System.Windows.Forms.Label()
        Me.lblLevel14_3 = New System.Windows.Forms.Label()
        Me.lblLevel14_4 = New System.Windows.Forms.Label()
        Me.lblLevel15_1 = New System.Windows.Forms.Label()
        Me.lblLevel15_2 = New System.Windows.Forms.Label()
        Me.lblLevel15_3 = New System.Windows.Forms.Label()
        Me.lblLevel15_4 = New System.Windows.Forms.Label()
        Me.btnReset15 = New System.Windows.Forms.Button()
        Me.btnNextLevel16 = New System.Windows.Forms.Button()
        Me.lblLevel16_1 = New System.Windows.Forms.Label()
        Me.lblLevel16_2 = New System.Windows.Forms.Label()
        Me.lblLevel16_3 = New System.Windows.Forms.Label()
        Me.lblLevel16_4 = New System.Windows.Forms.Label()
        Me.btnReset16 = New System.Windows.Forms.Button()
        Me.btnNextLevel17 = New System.Windows.Forms.Button()
        Me.timLevel16_Tens = New System.Windows.Forms.Timer(Me.components)
        Me.btnNextLevel18 = New System.Windows.Forms.Button()
        Me.btnReset17 = New System.Windows.Forms.Button()
        Me.lblLevel17_1 = New System.Windows.Forms.Label()
        Me.lblLevel17_2 = New System.Windows.Forms.Label()
        Me.lblLevel17_3 = New System.Windows.Forms.Label()
        Me.lblLevel17_4 = New System.Windows.Forms.Label()
        Me.lblLevel18_1 = New System.Windows.Forms.Label()
        Me.lblLevel18_2 = New System.Windows.Forms.Label()
        Me.lblLevel18_3 = New System.Windows.Forms.Label()
        Me.lblLevel18_4 = New System.Windows.Forms.Label()
        Me.btnReset18 = New System.Windows.Forms.Button()
        Me.btnNextLevel19 = New System.Windows.Forms.Button()
        Me.btnReset19 = New System.Windows.Forms.Button()
        Me.btnNextLevel20 = New System.Windows.Forms.Button()
        Me.lblLevel19_1 = New System.Windows.Forms.Label()
        Me.lblLevel19_2 = New System.Windows.Forms.Label()
        Me.lblLevel19_3 = New System.Windows.Forms.Label()
        Me.lblLevel19_4 = New System.Windows.Forms.Label()
        Me.lblLevel20_1 = New System.Windows.Forms.Label()
        Me.lblLevel20_2 = New System.Windows.Forms.Label()
        Me.lblLevel20_3 = New System.Windows.Forms.Label()
        Me.lblLevel20_4 = New System.Windows.Forms.Label()
        Me.btnReset20 = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.lblEnd_1 = New System.Windows.Forms.Label()
        Me.lblEnd_2 = New System.Windows.Forms.Label()
        Me.lblEnd_3 = New System.Windows.Forms.Label()
        Me.lblEnd_4 = New System.Windows.Forms.Label()
        Me.timEnd = New System.Windows.Forms.Timer(Me.components)
        Me.lblGame = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnPlay
        '
        Me.btnPlay.Location = New System.Drawing.Point(355, 286)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(75, 23)
        Me.btnPlay.TabIndex = 0
        Me.btnPlay.Text = "Play"
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'lblTitle1
        '
        Me.lblTitle1.AutoSize = True
        Me.lblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(299, 209)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(42, 46)
        Me.lblTitle1.TabIndex = 1
        Me.lblTitle1.Text = "2"
        '
        'lblTitle2
        '
        Me.lblTitle2.AutoSize = True
        Me.lblTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(347, 209)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(42, 46)
        Me.lblTitle2.TabIndex = 2
        Me.lblTitle2.Text = "0"
        '
        'lblTitle3
        '
        Me.lblTitle3.AutoSize = True
        Me.lblTitle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(395, 209)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(42, 46)
        Me.lblTitle3.TabIndex = 3
        Me.lblTitle3.Text = "2"
        '
        'lblTitle4
        '
        Me.lblTitle4.AutoSize = True
        Me.lblTitle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle4.Location = New System.Drawing.Point(443, 209)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(42, 46)
        Me.lblTitle4.TabIndex = 4
        Me.lblTitle4.Text = "0"
        '
        'timCountdown
        '
        Me.timCountdown.Enabled = True
        '
        'lblLevel1_4
        '
        Me.lblLevel1_4.AutoSize = True
        Me.lblLevel1_4.Enabled = False
        Me.lblLevel1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel1_4.Name = "lblLevel1_4"
        Me.lblLevel1_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel1_4.TabIndex = 8
        Me.lblLevel1_4.Text = "0"
        Me.lblLevel1_4.Visible = False
        '
        'lblLevel1_3
        '
        Me.lblLevel1_3.AutoSize = True
        Me.lblLevel1_3.Enabled = False
        Me.lblLevel1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel1_3.Name = "lblLevel1_3"
        Me.lblLevel1_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel1_3.TabIndex = 7
        Me.lblLevel1_3.Text = "0"
        Me.lblLevel1_3.Visible = False
        '
        'lblLevel1_2
        '
        Me.lblLevel1_2.AutoSize = True
        Me.lblLevel1_2.Enabled = False
        Me.lblLevel1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel1_2.Name = "lblLevel1_2"
        Me.lblLevel1_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel1_2.TabIndex = 6
        Me.lblLevel1_2.Text = "0"
        Me.lblLevel1_2.Visible = False
        '
        'lblLevel1_1
        '
        Me.lblLevel1_1.AutoSize = True
        Me.lblLevel1_1.Enabled = False
        Me.lblLevel1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel1_1.Name = "lblLevel1_1"
        Me.lblLevel1_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel1_1.TabIndex = 5
        Me.lblLevel1_1.Text = "2"
        Me.lblLevel1_1.Visible = False
        '
        'btnNextLevel2
        '
        Me.btnNextLevel2.Enabled = False
        Me.btnNextLevel2.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel2.Name = "btnNextLevel2"
        Me.btnNextLevel2.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel2.TabIndex = 9
        Me.btnNextLevel2.Text = "Next Level"
        Me.btnNextLevel2.UseVisualStyleBackColor = True
        Me.btnNextLevel2.Visible = False
        '
        'btnReset1
        '
        Me.btnReset1.Enabled = False
        Me.btnReset1.Location = New System.Drawing.Point(355, 151)
        Me.btnReset1.Name = "btnReset1"
        Me.btnReset1.Size = New System.Drawing.Size(75, 23)
        Me.btnReset1.TabIndex = 10
        Me.btnReset1.Text = "Reset"
        Me.btnReset1.UseVisualStyleBackColor = True
        Me.btnReset1.Visible = False
        '
        'lblLevel2_4
        '
        Me.lblLevel2_4.AutoSize = True
        Me.lblLevel2_4.Enabled = False
        Me.lblLevel2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel2_4.Name = "lblLevel2_4"
        Me.lblLevel2_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel2_4.TabIndex = 14
        Me.lblLevel2_4.Text = "1"
        Me.lblLevel2_4.Visible = False
        '
        'lblLevel2_3
        '
        Me.lblLevel2_3.AutoSize = True
        Me.lblLevel2_3.Enabled = False
        Me.lblLevel2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel2_3.Name = "lblLevel2_3"
        Me.lblLevel2_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel2_3.TabIndex = 13
        Me.lblLevel2_3.Text = "0"
        Me.lblLevel2_3.Visible = False
        '
        'lblLevel2_2
        '
        Me.lblLevel2_2.AutoSize = True
        Me.lblLevel2_2.Enabled = False
        Me.lblLevel2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel2_2.Name = "lblLevel2_2"
        Me.lblLevel2_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel2_2.TabIndex = 12
        Me.lblLevel2_2.Text = "0"
        Me.lblLevel2_2.Visible = False
        '
        'lblLevel2_1
        '
        Me.lblLevel2_1.AutoSize = True
        Me.lblLevel2_1.Enabled = False
        Me.lblLevel2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel2_1.Name = "lblLevel2_1"
        Me.lblLevel2_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel2_1.TabIndex = 11
        Me.lblLevel2_1.Text = "2"
        Me.lblLevel2_1.Visible = False
        '
        'btnReset2
        '
        Me.btnReset2.Enabled = False
        Me.btnReset2.Location = New System.Drawing.Point(355, 151)
        Me.btnReset2.Name = "btnReset2"
        Me.btnReset2.Size = New System.Drawing.Size(75, 23)
        Me.btnReset2.TabIndex = 16
        Me.btnReset2.Text = "Reset"
        Me.btnReset2.UseVisualStyleBackColor = True
        Me.btnReset2.Visible = False
        '
        'lblLevel3_4
        '
        Me.lblLevel3_4.AutoSize = True
        Me.lblLevel3_4.Enabled = False
        Me.lblLevel3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel3_4.Name = "lblLevel3_4"
        Me.lblLevel3_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel3_4.TabIndex = 28
        Me.lblLevel3_4.Text = "2"
        Me.lblLevel3_4.Visible = False
        '
        'lblLevel3_3
        '
        Me.lblLevel3_3.AutoSize = True
        Me.lblLevel3_3.Enabled = False
        Me.lblLevel3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel3_3.Name = "lblLevel3_3"
        Me.lblLevel3_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel3_3.TabIndex = 27
        Me.lblLevel3_3.Text = "0"
        Me.lblLevel3_3.Visible = False
        '
        'lblLevel3_2
        '
        Me.lblLevel3_2.AutoSize = True
        Me.lblLevel3_2.Enabled = False
        Me.lblLevel3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel3_2.Name = "lblLevel3_2"
        Me.lblLevel3_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel3_2.TabIndex = 26
        Me.lblLevel3_2.Text = "0"
        Me.lblLevel3_2.Visible = False
        '
        'lblLevel3_1
        '
        Me.lblLevel3_1.AutoSize = True
        Me.lblLevel3_1.Enabled = False
        Me.lblLevel3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel3_1.Name = "lblLevel3_1"
        Me.lblLevel3_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel3_1.TabIndex = 25
        Me.lblLevel3_1.Text = "2"
        Me.lblLevel3_1.Visible = False
        '
        'lblMessage1
        '
        Me.lblMessage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(172, 87)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(110, 96)
        Me.lblMessage1.TabIndex = 29
        Me.lblMessage1.Text = "Your objective is to make the number  2020."
        '
        'lblMessage2
        '
        Me.lblMessage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2.Location = New System.Drawing.Point(533, 87)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(117, 121)
        Me.lblMessage2.TabIndex = 30
        Me.lblMessage2.Text = "To do that, you need to click on some of the digits and find the right combinati" &
    "on."
        '
        'btnReset3
        '
        Me.btnReset3.Enabled = False
        Me.btnReset3.Location = New System.Drawing.Point(355, 151)
        Me.btnReset3.Name = "btnReset3"
        Me.btnReset3.Size = New System.Drawing.Size(75, 23)
        Me.btnReset3.TabIndex = 31
        Me.btnReset3.Text = "Reset"
        Me.btnReset3.UseVisualStyleBackColor = True
        Me.btnReset3.Visible = False
        '
        'btnNextLevel4
        '
        Me.btnNextLevel4.Enabled = False
        Me.btnNextLevel4.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel4.Name = "btnNextLevel4"
        Me.btnNextLevel4.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel4.TabIndex = 32
        Me.btnNextLevel4.Text = "Next Level"
        Me.btnNextLevel4.UseVisualStyleBackColor = True
        Me.btnNextLevel4.Visible = False
        '
        'btnNextLevel3
        '
        Me.btnNextLevel3.Enabled = False
        Me.btnNextLevel3.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel3.Name = "btnNextLevel3"
        Me.btnNextLevel3.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel3.TabIndex = 33
        Me.btnNextLevel3.Text = "Next Level"
        Me.btnNextLevel3.UseVisualStyleBackColor = True
        Me.btnNextLevel3.Visible = False
        '
        'lblLevel4_1
        '
        Me.lblLevel4_1.AutoSize = True
        Me.lblLevel4_1.Enabled = False
        Me.lblLevel4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel4_1.Name = "lblLevel4_1"
        Me.lblLevel4_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel4_1.TabIndex = 34
        Me.lblLevel4_1.Text = "2"
        Me.lblLevel4_1.Visible = False
        '
        'lblLevel4_2
        '
        Me.lblLevel4_2.AutoSize = True
        Me.lblLevel4_2.Enabled = False
        Me.lblLevel4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel4_2.Name = "lblLevel4_2"
        Me.lblLevel4_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel4_2.TabIndex = 35
        Me.lblLevel4_2.Text = "0"
        Me.lblLevel4_2.Visible = False
        '
        'lblLevel4_3
        '
        Me.lblLevel4_3.AutoSize = True
        Me.lblLevel4_3.Enabled = False
        Me.lblLevel4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel4_3.Name = "lblLevel4_3"
        Me.lblLevel4_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel4_3.TabIndex = 36
        Me.lblLevel4_3.Text = "0"
        Me.lblLevel4_3.Visible = False
        '
        'lblLevel4_4
        '
        Me.lblLevel4_4.AutoSize = True
        Me.lblLevel4_4.Enabled = False
        Me.lblLevel4_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel4_4.Name = "lblLevel4_4"
        Me.lblLevel4_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel4_4.TabIndex = 37
        Me.lblLevel4_4.Text = "3"
        Me.lblLevel4_4.Visible = False
        '
        'btnNextLevel5
        '
        Me.btnNextLevel5.Enabled = False
        Me.btnNextLevel5.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel5.Name = "btnNextLevel5"
        Me.btnNextLevel5.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel5.TabIndex = 38
        Me.btnNextLevel5.Text = "Next Level"
        Me.btnNextLevel5.UseVisualStyleBackColor = True
        Me.btnNextLevel5.Visible = False
        '
        'btnReset4
        '
        Me.btnReset4.Enabled = False
        Me.btnReset4.Location = New System.Drawing.Point(355, 151)
        Me.btnReset4.Name = "btnReset4"
        Me.btnReset4.Size = New System.Drawing.Size(75, 23)
        Me.btnReset4.TabIndex = 39
        Me.btnReset4.Text = "Reset"
        Me.btnReset4.UseVisualStyleBackColor = True
        Me.btnReset4.Visible = False
        '
        'btnReset5
        '
        Me.btnReset5.Enabled = False
        Me.btnReset5.Location = New System.Drawing.Point(355, 151)
        Me.btnReset5.Name = "btnReset5"
        Me.btnReset5.Size = New System.Drawing.Size(75, 23)
        Me.btnReset5.TabIndex = 40
        Me.btnReset5.Text = "Reset"
        Me.btnReset5.UseVisualStyleBackColor = True
        Me.btnReset5.Visible = False
        '
        'btnNextLevel6
        '
        Me.btnNextLevel6.Enabled = False
        Me.btnNextLevel6.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel6.Name = "btnNextLevel6"
        Me.btnNextLevel6.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel6.TabIndex = 41
        Me.btnNextLevel6.Text = "Next Level"
        Me.btnNextLevel6.UseVisualStyleBackColor = True
        Me.btnNextLevel6.Visible = False
        '
        'lblLevel5_1
        '
        Me.lblLevel5_1.AutoSize = True
        Me.lblLevel5_1.Enabled = False
        Me.lblLevel5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel5_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel5_1.Name = "lblLevel5_1"
        Me.lblLevel5_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel5_1.TabIndex = 42
        Me.lblLevel5_1.Text = "2"
        Me.lblLevel5_1.Visible = False
        '
        'lblLevel5_2
        '
        Me.lblLevel5_2.AutoSize = True
        Me.lblLevel5_2.Enabled = False
        Me.lblLevel5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel5_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel5_2.Name = "lblLevel5_2"
        Me.lblLevel5_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel5_2.TabIndex = 43
        Me.lblLevel5_2.Text = "0"
        Me.lblLevel5_2.Visible = False
        '
        'lblLevel5_3
        '
        Me.lblLevel5_3.AutoSize = True
        Me.lblLevel5_3.Enabled = False
        Me.lblLevel5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel5_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel5_3.Name = "lblLevel5_3"
        Me.lblLevel5_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel5_3.TabIndex = 44
        Me.lblLevel5_3.Text = "0"
        Me.lblLevel5_3.Visible = False
        '
        'lblLevel5_4
        '
        Me.lblLevel5_4.AutoSize = True
        Me.lblLevel5_4.Enabled = False
        Me.lblLevel5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel5_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel5_4.Name = "lblLevel5_4"
        Me.lblLevel5_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel5_4.TabIndex = 45
        Me.lblLevel5_4.Text = "4"
        Me.lblLevel5_4.Visible = False
        '
        'lblLevel6_1
        '
        Me.lblLevel6_1.AutoSize = True
        Me.lblLevel6_1.Enabled = False
        Me.lblLevel6_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel6_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel6_1.Name = "lblLevel6_1"
        Me.lblLevel6_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel6_1.TabIndex = 46
        Me.lblLevel6_1.Text = "2"
        Me.lblLevel6_1.Visible = False
        '
        'lblLevel6_2
        '
        Me.lblLevel6_2.AutoSize = True
        Me.lblLevel6_2.Enabled = False
        Me.lblLevel6_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel6_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel6_2.Name = "lblLevel6_2"
        Me.lblLevel6_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel6_2.TabIndex = 47
        Me.lblLevel6_2.Text = "0"
        Me.lblLevel6_2.Visible = False
        '
        'lblLevel6_3
        '
        Me.lblLevel6_3.AutoSize = True
        Me.lblLevel6_3.Enabled = False
        Me.lblLevel6_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel6_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel6_3.Name = "lblLevel6_3"
        Me.lblLevel6_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel6_3.TabIndex = 48
        Me.lblLevel6_3.Text = "0"
        Me.lblLevel6_3.Visible = False
        '
        'lblLevel6_4
        '
        Me.lblLevel6_4.AutoSize = True
        Me.lblLevel6_4.Enabled = False
        Me.lblLevel6_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel6_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel6_4.Name = "lblLevel6_4"
        Me.lblLevel6_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel6_4.TabIndex = 49
        Me.lblLevel6_4.Text = "5"
        Me.lblLevel6_4.Visible = False
        '
        'btnReset6
        '
        Me.btnReset6.Enabled = False
        Me.btnReset6.Location = New System.Drawing.Point(355, 151)
        Me.btnReset6.Name = "btnReset6"
        Me.btnReset6.Size = New System.Drawing.Size(75, 23)
        Me.btnReset6.TabIndex = 50
        Me.btnReset6.Text = "Reset"
        Me.btnReset6.UseVisualStyleBackColor = True
        Me.btnReset6.Visible = False
        '
        'btnNextLevel7
        '
        Me.btnNextLevel7.Enabled = False
        Me.btnNextLevel7.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel7.Name = "btnNextLevel7"
        Me.btnNextLevel7.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel7.TabIndex = 51
        Me.btnNextLevel7.Text = "Next Level"
        Me.btnNextLevel7.UseVisualStyleBackColor = True
        Me.btnNextLevel7.Visible = False
        '
        'btnReset7
        '
        Me.btnReset7.Enabled = False
        Me.btnReset7.Location = New System.Drawing.Point(355, 151)
        Me.btnReset7.Name = "btnReset7"
        Me.btnReset7.Size = New System.Drawing.Size(75, 23)
        Me.btnReset7.TabIndex = 52
        Me.btnReset7.Text = "Reset"
        Me.btnReset7.UseVisualStyleBackColor = True
        Me.btnReset7.Visible = False
        '
        'btnNextLevel8
        '
        Me.btnNextLevel8.Enabled = False
        Me.btnNextLevel8.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel8.Name = "btnNextLevel8"
        Me.btnNextLevel8.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel8.TabIndex = 53
        Me.btnNextLevel8.Text = "Next Level"
        Me.btnNextLevel8.UseVisualStyleBackColor = True
        Me.btnNextLevel8.Visible = False
        '
        'lblLevel7_1
        '
        Me.lblLevel7_1.AutoSize = True
        Me.lblLevel7_1.Enabled = False
        Me.lblLevel7_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel7_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel7_1.Name = "lblLevel7_1"
        Me.lblLevel7_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel7_1.TabIndex = 54
        Me.lblLevel7_1.Text = "2"
        Me.lblLevel7_1.Visible = False
        '
        'lblLevel7_2
        '
        Me.lblLevel7_2.AutoSize = True
        Me.lblLevel7_2.Enabled = False
        Me.lblLevel7_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel7_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel7_2.Name = "lblLevel7_2"
        Me.lblLevel7_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel7_2.TabIndex = 55
        Me.lblLevel7_2.Text = "0"
        Me.lblLevel7_2.Visible = False
        '
        'lblLevel7_3
        '
        Me.lblLevel7_3.AutoSize = True
        Me.lblLevel7_3.Enabled = False
        Me.lblLevel7_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel7_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel7_3.Name = "lblLevel7_3"
        Me.lblLevel7_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel7_3.TabIndex = 56
        Me.lblLevel7_3.Text = "0"
        Me.lblLevel7_3.Visible = False
        '
        'lblLevel7_4
        '
        Me.lblLevel7_4.AutoSize = True
        Me.lblLevel7_4.Enabled = False
        Me.lblLevel7_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel7_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel7_4.Name = "lblLevel7_4"
        Me.lblLevel7_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel7_4.TabIndex = 57
        Me.lblLevel7_4.Text = "6"
        Me.lblLevel7_4.Visible = False
        '
        'lblLevel8_1
        '
        Me.lblLevel8_1.AutoSize = True
        Me.lblLevel8_1.Enabled = False
        Me.lblLevel8_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel8_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel8_1.Name = "lblLevel8_1"
        Me.lblLevel8_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel8_1.TabIndex = 58
        Me.lblLevel8_1.Text = "2"
        Me.lblLevel8_1.Visible = False
        '
        'lblLevel8_2
        '
        Me.lblLevel8_2.AutoSize = True
        Me.lblLevel8_2.Enabled = False
        Me.lblLevel8_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel8_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel8_2.Name = "lblLevel8_2"
        Me.lblLevel8_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel8_2.TabIndex = 59
        Me.lblLevel8_2.Text = "0"
        Me.lblLevel8_2.Visible = False
        '
        'lblLevel8_3
        '
        Me.lblLevel8_3.AutoSize = True
        Me.lblLevel8_3.Enabled = False
        Me.lblLevel8_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel8_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel8_3.Name = "lblLevel8_3"
        Me.lblLevel8_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel8_3.TabIndex = 60
        Me.lblLevel8_3.Text = "0"
        Me.lblLevel8_3.Visible = False
        '
        'lblLevel8_4
        '
        Me.lblLevel8_4.AutoSize = True
        Me.lblLevel8_4.Enabled = False
        Me.lblLevel8_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel8_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel8_4.Name = "lblLevel8_4"
        Me.lblLevel8_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel8_4.TabIndex = 61
        Me.lblLevel8_4.Text = "7"
        Me.lblLevel8_4.Visible = False
        '
        'btnReset8
        '
        Me.btnReset8.Enabled = False
        Me.btnReset8.Location = New System.Drawing.Point(355, 151)
        Me.btnReset8.Name = "btnReset8"
        Me.btnReset8.Size = New System.Drawing.Size(75, 23)
        Me.btnReset8.TabIndex = 62
        Me.btnReset8.Text = "Reset"
        Me.btnReset8.UseVisualStyleBackColor = True
        Me.btnReset8.Visible = False
        '
        'btnNextLevel9
        '
        Me.btnNextLevel9.Enabled = False
        Me.btnNextLevel9.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel9.Name = "btnNextLevel9"
        Me.btnNextLevel9.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel9.TabIndex = 63
        Me.btnNextLevel9.Text = "Next Level"
        Me.btnNextLevel9.UseVisualStyleBackColor = True
        Me.btnNextLevel9.Visible = False
        '
        'lblLevel9_1
        '
        Me.lblLevel9_1.AutoSize = True
        Me.lblLevel9_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel9_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel9_1.Name = "lblLevel9_1"
        Me.lblLevel9_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel9_1.TabIndex = 64
        Me.lblLevel9_1.Text = "2"
        Me.lblLevel9_1.Visible = False
        '
        'lblLevel9_2
        '
        Me.lblLevel9_2.AutoSize = True
        Me.lblLevel9_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel9_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel9_2.Name = "lblLevel9_2"
        Me.lblLevel9_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel9_2.TabIndex = 65
        Me.lblLevel9_2.Text = "0"
        Me.lblLevel9_2.Visible = False
        '
        'lblLevel9_3
        '
        Me.lblLevel9_3.AutoSize = True
        Me.lblLevel9_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel9_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel9_3.Name = "lblLevel9_3"
        Me.lblLevel9_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel9_3.TabIndex = 66
        Me.lblLevel9_3.Text = "0"
        Me.lblLevel9_3.Visible = False
        '
        'lblLevel9_4
        '
        Me.lblLevel9_4.AutoSize = True
        Me.lblLevel9_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel9_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel9_4.Name = "lblLevel9_4"
        Me.lblLevel9_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel9_4.TabIndex = 67
        Me.lblLevel9_4.Text = "8"
        Me.lblLevel9_4.Visible = False
        '
        'btnReset9
        '
        Me.btnReset9.Location = New System.Drawing.Point(355, 151)
        Me.btnReset9.Name = "btnReset9"
        Me.btnReset9.Size = New System.Drawing.Size(75, 23)
        Me.btnReset9.TabIndex = 68
        Me.btnReset9.Text = "Reset"
        Me.btnReset9.UseVisualStyleBackColor = True
        Me.btnReset9.Visible = False
        '
        'btnNextLevel10
        '
        Me.btnNextLevel10.Enabled = False
        Me.btnNextLevel10.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel10.Name = "btnNextLevel10"
        Me.btnNextLevel10.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel10.TabIndex = 69
        Me.btnNextLevel10.Text = "Next Level"
        Me.btnNextLevel10.UseVisualStyleBackColor = True
        Me.btnNextLevel10.Visible = False
        '
        'timLevel9_Ones
        '
        Me.timLevel9_Ones.Interval = 500
        '
        'btnReset10
        '
        Me.btnReset10.Enabled = False
        Me.btnReset10.Location = New System.Drawing.Point(355, 151)
        Me.btnReset10.Name = "btnReset10"
        Me.btnReset10.Size = New System.Drawing.Size(75, 23)
        Me.btnReset10.TabIndex = 70
        Me.btnReset10.Text = "Reset"
        Me.btnReset10.UseVisualStyleBackColor = True
        Me.btnReset10.Visible = False
        '
        'btnNextLevel11
        '
        Me.btnNextLevel11.Enabled = False
        Me.btnNextLevel11.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel11.Name = "btnNextLevel11"
        Me.btnNextLevel11.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel11.TabIndex = 71
        Me.btnNextLevel11.Text = "Next Level"
        Me.btnNextLevel11.UseVisualStyleBackColor = True
        Me.btnNextLevel11.Visible = False
        '
        'lblLevel10_1
        '
        Me.lblLevel10_1.AutoSize = True
        Me.lblLevel10_1.Enabled = False
        Me.lblLevel10_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel10_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel10_1.Name = "lblLevel10_1"
        Me.lblLevel10_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel10_1.TabIndex = 72
        Me.lblLevel10_1.Text = "2"
        Me.lblLevel10_1.Visible = False
        '
        'lblLevel10_2
        '
        Me.lblLevel10_2.AutoSize = True
        Me.lblLevel10_2.Enabled = False
        Me.lblLevel10_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel10_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel10_2.Name = "lblLevel10_2"
        Me.lblLevel10_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel10_2.TabIndex = 73
        Me.lblLevel10_2.Text = "0"
        Me.lblLevel10_2.Visible = False
        '
        'lblLevel10_3
        '
        Me.lblLevel10_3.AutoSize = True
        Me.lblLevel10_3.Enabled = False
        Me.lblLevel10_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel10_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel10_3.Name = "lblLevel10_3"
        Me.lblLevel10_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel10_3.TabIndex = 74
        Me.lblLevel10_3.Text = "0"
        Me.lblLevel10_3.Visible = False
        '
        'lblLevel10_4
        '
        Me.lblLevel10_4.AutoSize = True
        Me.lblLevel10_4.Enabled = False
        Me.lblLevel10_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel10_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel10_4.Name = "lblLevel10_4"
        Me.lblLevel10_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel10_4.TabIndex = 75
        Me.lblLevel10_4.Text = "9"
        Me.lblLevel10_4.Visible = False
        '
        'timLevel10_Tens
        '
        Me.timLevel10_Tens.Interval = 500
        '
        'timLevel10_Ones
        '
        Me.timLevel10_Ones.Interval = 500
        '
        'btnReset11
        '
        Me.btnReset11.Enabled = False
        Me.btnReset11.Location = New System.Drawing.Point(355, 151)
        Me.btnReset11.Name = "btnReset11"
        Me.btnReset11.Size = New System.Drawing.Size(75, 23)
        Me.btnReset11.TabIndex = 76
        Me.btnReset11.Text = "Reset"
        Me.btnReset11.UseVisualStyleBackColor = True
        Me.btnReset11.Visible = False
        '
        'btnNextLevel12
        '
        Me.btnNextLevel12.Enabled = False
        Me.btnNextLevel12.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel12.Name = "btnNextLevel12"
        Me.btnNextLevel12.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel12.TabIndex = 77
        Me.btnNextLevel12.Text = "Next Level"
        Me.btnNextLevel12.UseVisualStyleBackColor = True
        Me.btnNextLevel12.Visible = False
        '
        'lblLevel11_1
        '
        Me.lblLevel11_1.AutoSize = True
        Me.lblLevel11_1.Enabled = False
        Me.lblLevel11_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel11_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel11_1.Name = "lblLevel11_1"
        Me.lblLevel11_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel11_1.TabIndex = 78
        Me.lblLevel11_1.Text = "2"
        Me.lblLevel11_1.Visible = False
        '
        'lblLevel11_2
        '
        Me.lblLevel11_2.AutoSize = True
        Me.lblLevel11_2.Enabled = False
        Me.lblLevel11_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel11_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel11_2.Name = "lblLevel11_2"
        Me.lblLevel11_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel11_2.TabIndex = 79
        Me.lblLevel11_2.Text = "0"
        Me.lblLevel11_2.Visible = False
        '
        'lblLevel11_3
        '
        Me.lblLevel11_3.AutoSize = True
        Me.lblLevel11_3.Enabled = False
        Me.lblLevel11_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel11_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel11_3.Name = "lblLevel11_3"
        Me.lblLevel11_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel11_3.TabIndex = 80
        Me.lblLevel11_3.Text = "1"
        Me.lblLevel11_3.Visible = False
        '
        'lblLevel11_4
        '
        Me.lblLevel11_4.AutoSize = True
        Me.lblLevel11_4.Enabled = False
        Me.lblLevel11_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel11_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel11_4.Name = "lblLevel11_4"
        Me.lblLevel11_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel11_4.TabIndex = 81
        Me.lblLevel11_4.Text = "0"
        Me.lblLevel11_4.Visible = False
        '
        'timLevel11_Thousands
        '
        Me.timLevel11_Thousands.Interval = 500
        '
        'lblLevel12_1
        '
        Me.lblLevel12_1.AutoSize = True
        Me.lblLevel12_1.Enabled = False
        Me.lblLevel12_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel12_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel12_1.Name = "lblLevel12_1"
        Me.lblLevel12_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel12_1.TabIndex = 82
        Me.lblLevel12_1.Text = "2"
        Me.lblLevel12_1.Visible = False
        '
        'lblLevel12_2
        '
        Me.lblLevel12_2.AutoSize = True
        Me.lblLevel12_2.Enabled = False
        Me.lblLevel12_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel12_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel12_2.Name = "lblLevel12_2"
        Me.lblLevel12_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel12_2.TabIndex = 83
        Me.lblLevel12_2.Text = "0"
        Me.lblLevel12_2.Visible = False
        '
        'lblLevel12_3
        '
        Me.lblLevel12_3.AutoSize = True
        Me.lblLevel12_3.Enabled = False
        Me.lblLevel12_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel12_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel12_3.Name = "lblLevel12_3"
        Me.lblLevel12_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel12_3.TabIndex = 84
        Me.lblLevel12_3.Text = "1"
        Me.lblLevel12_3.Visible = False
        '
        'lblLevel12_4
        '
        Me.lblLevel12_4.AutoSize = True
        Me.lblLevel12_4.Enabled = False
        Me.lblLevel12_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel12_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel12_4.Name = "lblLevel12_4"
        Me.lblLevel12_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel12_4.TabIndex = 85
        Me.lblLevel12_4.Text = "1"
        Me.lblLevel12_4.Visible = False
        '
        'btnReset12
        '
        Me.btnReset12.Enabled = False
        Me.btnReset12.Location = New System.Drawing.Point(355, 151)
        Me.btnReset12.Name = "btnReset12"
        Me.btnReset12.Size = New System.Drawing.Size(75, 23)
        Me.btnReset12.TabIndex = 86
        Me.btnReset12.Text = "Reset"
        Me.btnReset12.UseVisualStyleBackColor = True
        Me.btnReset12.Visible = False
        '
        'btnNextLevel13
        '
        Me.btnNextLevel13.Enabled = False
        Me.btnNextLevel13.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel13.Name = "btnNextLevel13"
        Me.btnNextLevel13.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel13.TabIndex = 87
        Me.btnNextLevel13.Text = "Next Level"
        Me.btnNextLevel13.UseVisualStyleBackColor = True
        Me.btnNextLevel13.Visible = False
        '
        'timLevel12_Hundreds
        '
        Me.timLevel12_Hundreds.Interval = 500
        '
        'lblLevel13_1
        '
        Me.lblLevel13_1.AutoSize = True
        Me.lblLevel13_1.Enabled = False
        Me.lblLevel13_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel13_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel13_1.Name = "lblLevel13_1"
        Me.lblLevel13_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel13_1.TabIndex = 88
        Me.lblLevel13_1.Text = "2"
        Me.lblLevel13_1.Visible = False
        '
        'lblLevel13_2
        '
        Me.lblLevel13_2.AutoSize = True
        Me.lblLevel13_2.Enabled = False
        Me.lblLevel13_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel13_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel13_2.Name = "lblLevel13_2"
        Me.lblLevel13_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel13_2.TabIndex = 89
        Me.lblLevel13_2.Text = "0"
        Me.lblLevel13_2.Visible = False
        '
        'lblLevel13_3
        '
        Me.lblLevel13_3.AutoSize = True
        Me.lblLevel13_3.Enabled = False
        Me.lblLevel13_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel13_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel13_3.Name = "lblLevel13_3"
        Me.lblLevel13_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel13_3.TabIndex = 90
        Me.lblLevel13_3.Text = "1"
        Me.lblLevel13_3.Visible = False
        '
        'lblLevel13_4
        '
        Me.lblLevel13_4.AutoSize = True
        Me.lblLevel13_4.Enabled = False
        Me.lblLevel13_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel13_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel13_4.Name = "lblLevel13_4"
        Me.lblLevel13_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel13_4.TabIndex = 91
        Me.lblLevel13_4.Text = "2"
        Me.lblLevel13_4.Visible = False
        '
        'btnReset13
        '
        Me.btnReset13.Enabled = False
        Me.btnReset13.Location = New System.Drawing.Point(355, 151)
        Me.btnReset13.Name = "btnReset13"
        Me.btnReset13.Size = New System.Drawing.Size(75, 23)
        Me.btnReset13.TabIndex = 92
        Me.btnReset13.Text = "Reset"
        Me.btnReset13.UseVisualStyleBackColor = True
        Me.btnReset13.Visible = False
        '
        'btnNextLevel14
        '
        Me.btnNextLevel14.Enabled = False
        Me.btnNextLevel14.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel14.Name = "btnNextLevel14"
        Me.btnNextLevel14.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel14.TabIndex = 93
        Me.btnNextLevel14.Text = "Next Level"
        Me.btnNextLevel14.UseVisualStyleBackColor = True
        Me.btnNextLevel14.Visible = False
        '
        'timLevel13_Thousands
        '
        Me.timLevel13_Thousands.Interval = 500
        '
        'btnReset14
        '
        Me.btnReset14.Enabled = False
        Me.btnReset14.Location = New System.Drawing.Point(355, 151)
        Me.btnReset14.Name = "btnReset14"
        Me.btnReset14.Size = New System.Drawing.Size(75, 23)
        Me.btnReset14.TabIndex = 94
        Me.btnReset14.Text = "Reset"
        Me.btnReset14.UseVisualStyleBackColor = True
        Me.btnReset14.Visible = False
        '
        'btnNextLevel15
        '
        Me.btnNextLevel15.Enabled = False
        Me.btnNextLevel15.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel15.Name = "btnNextLevel15"
        Me.btnNextLevel15.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel15.TabIndex = 95
        Me.btnNextLevel15.Text = "Next Level"
        Me.btnNextLevel15.UseVisualStyleBackColor = True
        Me.btnNextLevel15.Visible = False
        '
        'lblLevel14_1
        '
        Me.lblLevel14_1.AutoSize = True
        Me.lblLevel14_1.Enabled = False
        Me.lblLevel14_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel14_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel14_1.Name = "lblLevel14_1"
        Me.lblLevel14_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel14_1.TabIndex = 96
        Me.lblLevel14_1.Text = "2"
        Me.lblLevel14_1.Visible = False
        '
        'lblLevel14_2
        '
        Me.lblLevel14_2.AutoSize = True
        Me.lblLevel14_2.Enabled = False
        Me.lblLevel14_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel14_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel14_2.Name = "lblLevel14_2"
        Me.lblLevel14_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel14_2.TabIndex = 97
        Me.lblLevel14_2.Text = "0"
        Me.lblLevel14_2.Visible = False
        '
        'lblLevel14_3
        '
        Me.lblLevel14_3.AutoSize = True
        Me.lblLevel14_3.Enabled = False
        Me.lblLevel14_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel14_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel14_3.Name = "lblLevel14_3"
        Me.lblLevel14_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel14_3.TabIndex = 98
        Me.lblLevel14_3.Text = "1"
        Me.lblLevel14_3.Visible = False
        '
        'lblLevel14_4
        '
        Me.lblLevel14_4.AutoSize = True
        Me.lblLevel14_4.Enabled = False
        Me.lblLevel14_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel14_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel14_4.Name = "lblLevel14_4"
        Me.lblLevel14_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel14_4.TabIndex = 99
        Me.lblLevel14_4.Text = "3"
        Me.lblLevel14_4.Visible = False
        '
        'lblLevel15_1
        '
        Me.lblLevel15_1.AutoSize = True
        Me.lblLevel15_1.Enabled = False
        Me.lblLevel15_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel15_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel15_1.Name = "lblLevel15_1"
        Me.lblLevel15_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel15_1.TabIndex = 100
        Me.lblLevel15_1.Text = "2"
        Me.lblLevel15_1.Visible = False
        '
        'lblLevel15_2
        '
        Me.lblLevel15_2.AutoSize = True
        Me.lblLevel15_2.Enabled = False
        Me.lblLevel15_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel15_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel15_2.Name = "lblLevel15_2"
        Me.lblLevel15_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel15_2.TabIndex = 101
        Me.lblLevel15_2.Text = "0"
        Me.lblLevel15_2.Visible = False
        '
        'lblLevel15_3
        '
        Me.lblLevel15_3.AutoSize = True
        Me.lblLevel15_3.Enabled = False
        Me.lblLevel15_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel15_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel15_3.Name = "lblLevel15_3"
        Me.lblLevel15_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel15_3.TabIndex = 102
        Me.lblLevel15_3.Text = "1"
        Me.lblLevel15_3.Visible = False
        '
        'lblLevel15_4
        '
        Me.lblLevel15_4.AutoSize = True
        Me.lblLevel15_4.Enabled = False
        Me.lblLevel15_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel15_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel15_4.Name = "lblLevel15_4"
        Me.lblLevel15_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel15_4.TabIndex = 103
        Me.lblLevel15_4.Text = "4"
        Me.lblLevel15_4.Visible = False
        '
        'btnReset15
        '
        Me.btnReset15.Enabled = False
        Me.btnReset15.Location = New System.Drawing.Point(355, 151)
        Me.btnReset15.Name = "btnReset15"
        Me.btnReset15.Size = New System.Drawing.Size(75, 23)
        Me.btnReset15.TabIndex = 104
        Me.btnReset15.Text = "Reset"
        Me.btnReset15.UseVisualStyleBackColor = True
        Me.btnReset15.Visible = False
        '
        'btnNextLevel16
        '
        Me.btnNextLevel16.Enabled = False
        Me.btnNextLevel16.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel16.Name = "btnNextLevel16"
        Me.btnNextLevel16.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel16.TabIndex = 105
        Me.btnNextLevel16.Text = "Next Level"
        Me.btnNextLevel16.UseVisualStyleBackColor = True
        Me.btnNextLevel16.Visible = False
        '
        'lblLevel16_1
        '
        Me.lblLevel16_1.AutoSize = True
        Me.lblLevel16_1.Enabled = False
        Me.lblLevel16_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel16_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel16_1.Name = "lblLevel16_1"
        Me.lblLevel16_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel16_1.TabIndex = 106
        Me.lblLevel16_1.Text = "2"
        Me.lblLevel16_1.Visible = False
        '
        'lblLevel16_2
        '
        Me.lblLevel16_2.AutoSize = True
        Me.lblLevel16_2.Enabled = False
        Me.lblLevel16_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel16_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel16_2.Name = "lblLevel16_2"
        Me.lblLevel16_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel16_2.TabIndex = 107
        Me.lblLevel16_2.Text = "0"
        Me.lblLevel16_2.Visible = False
        '
        'lblLevel16_3
        '
        Me.lblLevel16_3.AutoSize = True
        Me.lblLevel16_3.Enabled = False
        Me.lblLevel16_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel16_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel16_3.Name = "lblLevel16_3"
        Me.lblLevel16_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel16_3.TabIndex = 108
        Me.lblLevel16_3.Text = "1"
        Me.lblLevel16_3.Visible = False
        '
        'lblLevel16_4
        '
        Me.lblLevel16_4.AutoSize = True
        Me.lblLevel16_4.Enabled = False
        Me.lblLevel16_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel16_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel16_4.Name = "lblLevel16_4"
        Me.lblLevel16_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel16_4.TabIndex = 109
        Me.lblLevel16_4.Text = "5"
        Me.lblLevel16_4.Visible = False
        '
        'btnReset16
        '
        Me.btnReset16.Enabled = False
        Me.btnReset16.Location = New System.Drawing.Point(355, 151)
        Me.btnReset16.Name = "btnReset16"
        Me.btnReset16.Size = New System.Drawing.Size(75, 23)
        Me.btnReset16.TabIndex = 110
        Me.btnReset16.Text = "Reset"
        Me.btnReset16.UseVisualStyleBackColor = True
        Me.btnReset16.Visible = False
        '
        'btnNextLevel17
        '
        Me.btnNextLevel17.Enabled = False
        Me.btnNextLevel17.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel17.Name = "btnNextLevel17"
        Me.btnNextLevel17.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel17.TabIndex = 111
        Me.btnNextLevel17.Text = "Next Level"
        Me.btnNextLevel17.UseVisualStyleBackColor = True
        Me.btnNextLevel17.Visible = False
        '
        'timLevel16_Tens
        '
        Me.timLevel16_Tens.Enabled = True
        Me.timLevel16_Tens.Interval = 500
        '
        'btnNextLevel18
        '
        Me.btnNextLevel18.Enabled = False
        Me.btnNextLevel18.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel18.Name = "btnNextLevel18"
        Me.btnNextLevel18.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel18.TabIndex = 112
        Me.btnNextLevel18.Text = "Next Level"
        Me.btnNextLevel18.UseVisualStyleBackColor = True
        Me.btnNextLevel18.Visible = False
        '
        'btnReset17
        '
        Me.btnReset17.Enabled = False
        Me.btnReset17.Location = New System.Drawing.Point(355, 151)
        Me.btnReset17.Name = "btnReset17"
        Me.btnReset17.Size = New System.Drawing.Size(75, 23)
        Me.btnReset17.TabIndex = 113
        Me.btnReset17.Text = "Reset"
        Me.btnReset17.UseVisualStyleBackColor = True
        Me.btnReset17.Visible = False
        '
        'lblLevel17_1
        '
        Me.lblLevel17_1.AutoSize = True
        Me.lblLevel17_1.Enabled = False
        Me.lblLevel17_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel17_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel17_1.Name = "lblLevel17_1"
        Me.lblLevel17_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel17_1.TabIndex = 114
        Me.lblLevel17_1.Text = "2"
        Me.lblLevel17_1.Visible = False
        '
        'lblLevel17_2
        '
        Me.lblLevel17_2.AutoSize = True
        Me.lblLevel17_2.Enabled = False
        Me.lblLevel17_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel17_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel17_2.Name = "lblLevel17_2"
        Me.lblLevel17_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel17_2.TabIndex = 115
        Me.lblLevel17_2.Text = "0"
        Me.lblLevel17_2.Visible = False
        '
        'lblLevel17_3
        '
        Me.lblLevel17_3.AutoSize = True
        Me.lblLevel17_3.Enabled = False
        Me.lblLevel17_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel17_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel17_3.Name = "lblLevel17_3"
        Me.lblLevel17_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel17_3.TabIndex = 116
        Me.lblLevel17_3.Text = "1"
        Me.lblLevel17_3.Visible = False
        '
        'lblLevel17_4
        '
        Me.lblLevel17_4.AutoSize = True
        Me.lblLevel17_4.Enabled = False
        Me.lblLevel17_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel17_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel17_4.Name = "lblLevel17_4"
        Me.lblLevel17_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel17_4.TabIndex = 117
        Me.lblLevel17_4.Text = "6"
        Me.lblLevel17_4.Visible = False
        '
        'lblLevel18_1
        '
        Me.lblLevel18_1.AutoSize = True
        Me.lblLevel18_1.Enabled = False
        Me.lblLevel18_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel18_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel18_1.Name = "lblLevel18_1"
        Me.lblLevel18_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel18_1.TabIndex = 118
        Me.lblLevel18_1.Text = "2"
        Me.lblLevel18_1.Visible = False
        '
        'lblLevel18_2
        '
        Me.lblLevel18_2.AutoSize = True
        Me.lblLevel18_2.Enabled = False
        Me.lblLevel18_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel18_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel18_2.Name = "lblLevel18_2"
        Me.lblLevel18_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel18_2.TabIndex = 119
        Me.lblLevel18_2.Text = "0"
        Me.lblLevel18_2.Visible = False
        '
        'lblLevel18_3
        '
        Me.lblLevel18_3.AutoSize = True
        Me.lblLevel18_3.Enabled = False
        Me.lblLevel18_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel18_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel18_3.Name = "lblLevel18_3"
        Me.lblLevel18_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel18_3.TabIndex = 120
        Me.lblLevel18_3.Text = "1"
        Me.lblLevel18_3.Visible = False
        '
        'lblLevel18_4
        '
        Me.lblLevel18_4.AutoSize = True
        Me.lblLevel18_4.Enabled = False
        Me.lblLevel18_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel18_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel18_4.Name = "lblLevel18_4"
        Me.lblLevel18_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel18_4.TabIndex = 121
        Me.lblLevel18_4.Text = "7"
        Me.lblLevel18_4.Visible = False
        '
        'btnReset18
        '
        Me.btnReset18.Enabled = False
        Me.btnReset18.Location = New System.Drawing.Point(355, 151)
        Me.btnReset18.Name = "btnReset18"
        Me.btnReset18.Size = New System.Drawing.Size(75, 23)
        Me.btnReset18.TabIndex = 122
        Me.btnReset18.Text = "Reset"
        Me.btnReset18.UseVisualStyleBackColor = True
        Me.btnReset18.Visible = False
        '
        'btnNextLevel19
        '
        Me.btnNextLevel19.Enabled = False
        Me.btnNextLevel19.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel19.Name = "btnNextLevel19"
        Me.btnNextLevel19.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel19.TabIndex = 123
        Me.btnNextLevel19.Text = "Next Level"
        Me.btnNextLevel19.UseVisualStyleBackColor = True
        Me.btnNextLevel19.Visible = False
        '
        'btnReset19
        '
        Me.btnReset19.Enabled = False
        Me.btnReset19.Location = New System.Drawing.Point(355, 151)
        Me.btnReset19.Name = "btnReset19"
        Me.btnReset19.Size = New System.Drawing.Size(75, 23)
        Me.btnReset19.TabIndex = 124
        Me.btnReset19.Text = "Reset"
        Me.btnReset19.UseVisualStyleBackColor = True
        Me.btnReset19.Visible = False
        '
        'btnNextLevel20
        '
        Me.btnNextLevel20.Enabled = False
        Me.btnNextLevel20.Location = New System.Drawing.Point(355, 286)
        Me.btnNextLevel20.Name = "btnNextLevel20"
        Me.btnNextLevel20.Size = New System.Drawing.Size(75, 23)
        Me.btnNextLevel20.TabIndex = 125
        Me.btnNextLevel20.Text = "Next Level"
        Me.btnNextLevel20.UseVisualStyleBackColor = True
        Me.btnNextLevel20.Visible = False
        '
        'lblLevel19_1
        '
        Me.lblLevel19_1.AutoSize = True
        Me.lblLevel19_1.Enabled = False
        Me.lblLevel19_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel19_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel19_1.Name = "lblLevel19_1"
        Me.lblLevel19_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel19_1.TabIndex = 126
        Me.lblLevel19_1.Text = "2"
        Me.lblLevel19_1.Visible = False
        '
        'lblLevel19_2
        '
        Me.lblLevel19_2.AutoSize = True
        Me.lblLevel19_2.Enabled = False
        Me.lblLevel19_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel19_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel19_2.Name = "lblLevel19_2"
        Me.lblLevel19_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel19_2.TabIndex = 127
        Me.lblLevel19_2.Text = "0"
        Me.lblLevel19_2.Visible = False
        '
        'lblLevel19_3
        '
        Me.lblLevel19_3.AutoSize = True
        Me.lblLevel19_3.Enabled = False
        Me.lblLevel19_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel19_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel19_3.Name = "lblLevel19_3"
        Me.lblLevel19_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel19_3.TabIndex = 128
        Me.lblLevel19_3.Text = "1"
        Me.lblLevel19_3.Visible = False
        '
        'lblLevel19_4
        '
        Me.lblLevel19_4.AutoSize = True
        Me.lblLevel19_4.Enabled = False
        Me.lblLevel19_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel19_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel19_4.Name = "lblLevel19_4"
        Me.lblLevel19_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel19_4.TabIndex = 129
        Me.lblLevel19_4.Text = "8"
        Me.lblLevel19_4.Visible = False
        '
        'lblLevel20_1
        '
        Me.lblLevel20_1.AutoSize = True
        Me.lblLevel20_1.Enabled = False
        Me.lblLevel20_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel20_1.Location = New System.Drawing.Point(299, 209)
        Me.lblLevel20_1.Name = "lblLevel20_1"
        Me.lblLevel20_1.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel20_1.TabIndex = 130
        Me.lblLevel20_1.Text = "2"
        Me.lblLevel20_1.Visible = False
        '
        'lblLevel20_2
        '
        Me.lblLevel20_2.AutoSize = True
        Me.lblLevel20_2.Enabled = False
        Me.lblLevel20_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel20_2.Location = New System.Drawing.Point(347, 209)
        Me.lblLevel20_2.Name = "lblLevel20_2"
        Me.lblLevel20_2.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel20_2.TabIndex = 131
        Me.lblLevel20_2.Text = "0"
        Me.lblLevel20_2.Visible = False
        '
        'lblLevel20_3
        '
        Me.lblLevel20_3.AutoSize = True
        Me.lblLevel20_3.Enabled = False
        Me.lblLevel20_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel20_3.Location = New System.Drawing.Point(395, 209)
        Me.lblLevel20_3.Name = "lblLevel20_3"
        Me.lblLevel20_3.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel20_3.TabIndex = 132
        Me.lblLevel20_3.Text = "1"
        Me.lblLevel20_3.Visible = False
        '
        'lblLevel20_4
        '
        Me.lblLevel20_4.AutoSize = True
        Me.lblLevel20_4.Enabled = False
        Me.lblLevel20_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel20_4.Location = New System.Drawing.Point(443, 209)
        Me.lblLevel20_4.Name = "lblLevel20_4"
        Me.lblLevel20_4.Size = New System.Drawing.Size(42, 46)
        Me.lblLevel20_4.TabIndex = 133
        Me.lblLevel20_4.Text = "9"
        Me.lblLevel20_4.Visible = False
        '
        'btnReset20
        '
        Me.btnReset20.Enabled = False
        Me.btnReset20.Location = New System.Drawing.Point(355, 151)
        Me.btnReset20.Name = "btnReset20"
        Me.btnReset20.Size = New System.Drawing.Size(75, 23)
        Me.btnReset20.TabIndex = 134
        Me.btnReset20.Text = "Reset"
        Me.btnReset20.UseVisualStyleBackColor = True
        Me.btnReset20.Visible = False
        '
        'btnFinish
        '
        Me.btnFinish.Enabled = False
        Me.btnFinish.Location = New System.Drawing.Point(355, 286)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(75, 23)
        Me.btnFinish.TabIndex = 135
        Me.btnFinish.Text = "Finish"
        Me.btnFinish.UseVisualStyleBackColor = True
        Me.btnFinish.Visible = False
        '
        'lblEnd_1
        '
        Me.lblEnd_1.AutoSize = True
        Me.lblEnd_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd_1.Location = New System.Drawing.Point(299, 209)
        Me.lblEnd_1.Name = "lblEnd_1"
        Me.lblEnd_1.Size = New System.Drawing.Size(43, 46)
        Me.lblEnd_1.TabIndex = 136
        Me.lblEnd_1.Text = "2"
        Me.lblEnd_1.Visible = False
        '
        'lblEnd_2
        '
        Me.lblEnd_2.AutoSize = True
        Me.lblEnd_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd_2.Location = New System.Drawing.Point(347, 209)
        Me.lblEnd_2.Name = "lblEnd_2"
        Me.lblEnd_2.Size = New System.Drawing.Size(43, 46)
        Me.lblEnd_2.TabIndex = 137
        Me.lblEnd_2.Text = "0"
        Me.lblEnd_2.Visible = False
        '
        'lblEnd_3
        '
        Me.lblEnd_3.AutoSize = True
        Me.lblEnd_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd_3.Location = New System.Drawing.Point(395, 209)
        Me.lblEnd_3.Name = "lblEnd_3"
        Me.lblEnd_3.Size = New System.Drawing.Size(43, 46)
        Me.lblEnd_3.TabIndex = 138
        Me.lblEnd_3.Text = "2"
        Me.lblEnd_3.Visible = False
        '
        'lblEnd_4
        '
        Me.lblEnd_4.AutoSize = True
        Me.lblEnd_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd_4.Location = New System.Drawing.Point(443, 209)
        Me.lblEnd_4.Name = "lblEnd_4"
        Me.lblEnd_4.Size = New System.Drawing.Size(43, 46)
        Me.lblEnd_4.TabIndex = 139
        Me.lblEnd_4.Text = "0"
        Me.lblEnd_4.Visible = False
        '
        'timEnd
        '
        Me.timEnd.Interval = 1000
        '
        'lblGame
        '
        Me.lblGame.AutoSize = True
        Me.lblGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGame.Location = New System.Drawing.Point(262, 117)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(239, 31)
        Me.lblGame.TabIndex = 140
        Me.lblGame.Text = "A game made by:"
        Me.lblGame.Visible = False
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(297, 157)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(178, 31)
        Me.lblName.TabIndex = 141
        Me.lblName.Text = "Jordan Avery"
        Me.lblName.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Enabled = False
        Me.btnClose.Location = New System.Drawing.Point(355, 286)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 142
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblGame)
        Me.Controls.Add(Me.lblEnd_4)
        Me.Controls.Add(Me.lblEnd_3)
        Me.Controls.Add(Me.lblEnd_2)
        Me.Controls.Add(Me.lblEnd_1)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnReset20)
        Me.Controls.Add(Me.lblLevel20_4)
        Me.Controls.Add(Me.lblLevel20_3)
        Me.Controls.Add(Me.lblLevel20_2)
        Me.Controls.Add(Me.lblLevel20_1)
        Me.Controls.Add(Me.lblLevel19_4)
        Me.Controls.Add(Me.lblLevel19_3)
        Me.Controls.Add(Me.lblLevel19_2)
        Me.Controls.Add(Me.lblLevel19_1)
        Me.Controls.Add(Me.btnNextLevel20)
        Me.Controls.Add(Me.btnReset19)
        Me.Controls.Add(Me.btnNextLevel19)
        Me.Controls.Add(Me.btnReset18)
        Me.Controls.Add(Me.lblLevel18_4)
        Me.Controls.Add(Me.lblLevel18_3)
        Me.Controls.Add(Me.lblLevel18_2)
        Me.Controls.Add(Me.lblLevel18_1)
        Me.Controls.Add(Me.lblLevel17_4)
        Me.Controls.Add(Me.lblLevel17_3)
        Me.Controls.Add(Me.lblLevel17_2)
        Me.Controls.Add(Me.lblLevel17_1)
        Me.Controls.Add(Me.btnReset17)
        Me.Controls.Add(Me.btnNextLevel18)
        Me.Controls.Add(Me.btnNextLevel17)
        Me.Controls.Add(Me.btnReset16)
        Me.Controls.Add(Me.lblLevel16_4)
        Me.Controls.Add(Me.lblLevel16_3)
        Me.Controls.Add(Me.lblLevel16_2)
        Me.Controls.Add(Me.lblLevel16_1)
        Me.Controls.Add(Me.btnNextLevel16)
        Me.Controls.Add(Me.btnReset15)
        Me.Controls.Add(Me.lblLevel15_4)
        Me.Controls.Add(Me.lblLevel15_3)
        Me.Controls.Add(Me.lblLevel15_2)
        Me.Controls.Add(Me.lblLevel15_1)
        Me.Controls.Add(Me.lblLevel14_4)
        Me.Controls.Add(Me.lblLevel14_3)
        Me.Controls.Add(Me.lblLevel14_2)
        Me.Controls.Add(Me.lblLevel14_1)
        Me.Controls.Add(Me.btnNextLevel15)
        Me.Controls.Add(Me.btnReset14)
        Me.Controls.Add(Me.btnNextLevel14)
        Me.Controls.Add(Me.btnReset13)
        Me.Controls.Add(Me.lblLevel13_4)
        Me.Controls.Add(Me.lblLevel13_3)
        Me.Controls.Add(Me.lblLevel13_2)
        Me.Controls.Add(Me.lblLevel13_1)
        Me.Controls.Add(Me.btnNextLevel13)
        Me.Controls.Add(Me.btnReset12)
        Me.Controls.Add(Me.lblLevel12_4)
        Me.Controls.Add(Me.lblLevel12_3)
        Me.Controls.Add(Me.lblLevel12_2)
        Me.Controls.Add(Me.lblLevel12_1)
        Me.Controls.Add(Me.lblLevel11_4)
        Me.Controls.Add(Me.lblLevel11_3)
        Me.Controls.Add(Me.lblLevel11_2)
        Me.Controls.Add(Me.lblLevel11_1)
        Me.Controls.Add(Me.btnNextLevel12)
        Me.Controls.Add(Me.btnReset11)
        Me.Controls.Add(Me.lblLevel10_4)
        Me.Controls.Add(Me.lblLevel10_3)
        Me.Controls.Add(Me.lblLevel10_2)
        Me.Controls.Add(Me.lblLevel10_1)
        Me.Controls.Add(Me.btnNextLevel11)
        Me.Controls.Add(Me.btnReset10)
        Me.Controls.Add(Me.btnNextLevel10)
        Me.Controls.Add(Me.btnReset9)
        Me.Controls.Add(Me.lblLevel9_4)
        Me.Controls.Add(Me.lblLevel9_3)
        Me.Controls.Add(Me.lblLevel9_2)
        Me.Controls.Add(Me.lblLevel9_1)
        Me.Controls.Add(Me.btnNextLevel9)
        Me.Controls.Add(Me.btnReset8)
        Me.Controls.Add(Me.lblLevel8_4)
        Me.Controls.Add(Me.lblLevel8_3)
        Me.Controls.Add(Me.lblLevel8_2)
        Me.Controls.Add(Me.lblLevel8_1)
        Me.Controls.Add(Me.lblLevel7_4)
        Me.Controls.Add(Me.lblLevel7_3)
        Me.Controls.Add(Me.lblLevel7_2)
        Me.Controls.Add(Me.lblLevel7_1)
        Me.Controls.Add(Me.btnNextLevel8)
        Me.Controls.Add(Me.btnReset7)
        Me.Controls.Add(Me.btnNextLevel7)
        Me.Controls.Add(Me.btnReset6)
        Me.Controls.Add(Me.lblLevel6_4)
        Me.Controls.Add(Me.lblLevel6_3)
        Me.Controls.Add(Me.lblLevel6_2)
        Me.Controls.Add(Me.lblLevel6_1)
        Me.Controls.Add(Me.lblLevel5_4)
        Me.Controls.Add(Me.lblLevel5_3)
        Me.Controls.Add(Me.lblLevel5_2)
        Me.Controls.Add(Me.lblLevel5_1)
        Me.Controls.Add(Me.btnNextLevel6)
        Me.Controls.Add(Me.btnReset5)
        Me.Controls.Add(Me.btnReset4)
        Me.Controls.Add(Me.btnNextLevel5)
        Me.Controls.Add(Me.lblLevel4_4)
        Me.Controls.Add(Me.lblLevel4_3)
        Me.Controls.Add(Me.lblLevel4_2)
        Me.Controls.Add(Me.lblLevel4_1)
        Me.Controls.Add(Me.btnNextLevel4)
        Me.Controls.Add(Me.btnNextLevel3)
        Me.Controls.Add(Me.btnReset3)
        Me.Controls.Add(Me.lblMessage2)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.lblLevel3_4)
        Me.Controls.Add(Me.lblLevel3_3)
        Me.Controls.Add(Me.lblLevel3_2)
        Me.Controls.Add(Me.lblLevel3_1)
        Me.Controls.Add(Me.btnReset2)
        Me.Controls.Add(Me.lblLevel2_4)
        Me.Controls.Add(Me.lblLevel2_3)
        Me.Controls.Add(Me.lblLevel2_2)
        Me.Controls.Add(Me.lblLevel2_1)
        Me.Controls.Add(Me.btnReset1)
        Me.Controls.Add(Me.btnNextLevel2)
        Me.Controls.Add(Me.lblLevel1_4)
        Me.Controls.Add(Me.lblLevel1_3)
        Me.Controls.Add(Me.lblLevel1_2)
        Me.Controls.Add(Me.lblLevel1_1)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.btnPlay)
        Me.Name = "Form1"
        Me.Text = "2020"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
