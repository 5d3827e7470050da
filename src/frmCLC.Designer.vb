Partial Class frmCLC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCLC))
        Me.pbLetter = New System.Windows.Forms.PictureBox
        Me.pbAnimal = New System.Windows.Forms.PictureBox
        Me.lblIsFor = New System.Windows.Forms.Label
        Me.gbAlphabet = New System.Windows.Forms.GroupBox
        Me.btnSay = New System.Windows.Forms.Button
        Me.btnClearSay = New System.Windows.Forms.Button
        Me.btnZ = New System.Windows.Forms.Button
        Me.btnY = New System.Windows.Forms.Button
        Me.btnX = New System.Windows.Forms.Button
        Me.btnW = New System.Windows.Forms.Button
        Me.txtSay = New System.Windows.Forms.TextBox
        Me.btnV = New System.Windows.Forms.Button
        Me.btnU = New System.Windows.Forms.Button
        Me.btnT = New System.Windows.Forms.Button
        Me.btnS = New System.Windows.Forms.Button
        Me.btnR = New System.Windows.Forms.Button
        Me.btnQ = New System.Windows.Forms.Button
        Me.btnP = New System.Windows.Forms.Button
        Me.btnO = New System.Windows.Forms.Button
        Me.btnN = New System.Windows.Forms.Button
        Me.btnM = New System.Windows.Forms.Button
        Me.btnL = New System.Windows.Forms.Button
        Me.btnK = New System.Windows.Forms.Button
        Me.btnJ = New System.Windows.Forms.Button
        Me.btnI = New System.Windows.Forms.Button
        Me.btnH = New System.Windows.Forms.Button
        Me.btnG = New System.Windows.Forms.Button
        Me.btnF = New System.Windows.Forms.Button
        Me.btnE = New System.Windows.Forms.Button
        Me.btnD = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.btnB = New System.Windows.Forms.Button
        Me.btnA = New System.Windows.Forms.Button
        Me.gbNumbers = New System.Windows.Forms.GroupBox
        Me.chkMinus = New System.Windows.Forms.CheckBox
        Me.chkPlus = New System.Windows.Forms.CheckBox
        Me.txtAnswer = New System.Windows.Forms.TextBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnEnter = New System.Windows.Forms.Button
        Me.txtNum2 = New System.Windows.Forms.TextBox
        Me.lblSign = New System.Windows.Forms.Label
        Me.lblEquals = New System.Windows.Forms.Label
        Me.txtNum1 = New System.Windows.Forms.TextBox
        Me.btnMinus = New System.Windows.Forms.Button
        Me.btnPlus = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.gbSelect = New System.Windows.Forms.GroupBox
        Me.btnVeryGood = New System.Windows.Forms.Button
        Me.btnPDF = New System.Windows.Forms.Button
        Me.btnPPT = New System.Windows.Forms.Button
        Me.chkSpelling = New System.Windows.Forms.CheckBox
        Me.chkRealAnimals = New System.Windows.Forms.CheckBox
        Me.chkFruit = New System.Windows.Forms.CheckBox
        Me.chkNumbers = New System.Windows.Forms.CheckBox
        Me.chkAlphabet = New System.Windows.Forms.CheckBox
        Me.tTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSPSay = New System.Windows.Forms.Button
        Me.btnSPClear = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.chkCaps = New System.Windows.Forms.CheckBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.gbSpelling = New System.Windows.Forms.GroupBox
        Me.lstWords = New System.Windows.Forms.ListBox
        Me.lblSpell = New System.Windows.Forms.Label
        Me.btnSPZ = New System.Windows.Forms.Button
        Me.btnSPY = New System.Windows.Forms.Button
        Me.btnSPX = New System.Windows.Forms.Button
        Me.btnSPW = New System.Windows.Forms.Button
        Me.txtSpell = New System.Windows.Forms.TextBox
        Me.btnSPV = New System.Windows.Forms.Button
        Me.btnSPU = New System.Windows.Forms.Button
        Me.btnSPT = New System.Windows.Forms.Button
        Me.btnSPS = New System.Windows.Forms.Button
        Me.btnSPR = New System.Windows.Forms.Button
        Me.btnSPQ = New System.Windows.Forms.Button
        Me.btnSPP = New System.Windows.Forms.Button
        Me.btnSPO = New System.Windows.Forms.Button
        Me.btnSPN = New System.Windows.Forms.Button
        Me.btnSPM = New System.Windows.Forms.Button
        Me.btnSPL = New System.Windows.Forms.Button
        Me.btnSPK = New System.Windows.Forms.Button
        Me.btnSPJ = New System.Windows.Forms.Button
        Me.btnSPI = New System.Windows.Forms.Button
        Me.btnSPH = New System.Windows.Forms.Button
        Me.btnSPG = New System.Windows.Forms.Button
        Me.btnSPF = New System.Windows.Forms.Button
        Me.btnSPE = New System.Windows.Forms.Button
        Me.btnSPD = New System.Windows.Forms.Button
        Me.btnSPC = New System.Windows.Forms.Button
        Me.btnSPB = New System.Windows.Forms.Button
        Me.btnSPA = New System.Windows.Forms.Button
        Me.nudSpeechSpeed = New System.Windows.Forms.NumericUpDown
        Me.nudVolume = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProcessPPT = New System.Diagnostics.Process
        Me.ProcessPDF = New System.Diagnostics.Process
        CType(Me.pbLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAlphabet.SuspendLayout()
        Me.gbNumbers.SuspendLayout()
        Me.gbSelect.SuspendLayout()
        Me.gbSpelling.SuspendLayout()
        CType(Me.nudSpeechSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbLetter
        '
        Me.pbLetter.BackColor = System.Drawing.Color.Blue
        Me.pbLetter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbLetter.Location = New System.Drawing.Point(19, 496)
        Me.pbLetter.Name = "pbLetter"
        Me.pbLetter.Size = New System.Drawing.Size(222, 217)
        Me.pbLetter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLetter.TabIndex = 0
        Me.pbLetter.TabStop = False
        '
        'pbAnimal
        '
        Me.pbAnimal.BackColor = System.Drawing.Color.Blue
        Me.pbAnimal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbAnimal.Location = New System.Drawing.Point(761, 496)
        Me.pbAnimal.Name = "pbAnimal"
        Me.pbAnimal.Size = New System.Drawing.Size(222, 217)
        Me.pbAnimal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAnimal.TabIndex = 1
        Me.pbAnimal.TabStop = False
        '
        'lblIsFor
        '
        Me.lblIsFor.Font = New System.Drawing.Font("Comic Sans MS", 72.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsFor.Location = New System.Drawing.Point(309, 519)
        Me.lblIsFor.Name = "lblIsFor"
        Me.lblIsFor.Size = New System.Drawing.Size(374, 134)
        Me.lblIsFor.TabIndex = 2
        Me.lblIsFor.Text = "Is For"
        Me.lblIsFor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbAlphabet
        '
        Me.gbAlphabet.Controls.Add(Me.btnSay)
        Me.gbAlphabet.Controls.Add(Me.btnClearSay)
        Me.gbAlphabet.Controls.Add(Me.btnZ)
        Me.gbAlphabet.Controls.Add(Me.btnY)
        Me.gbAlphabet.Controls.Add(Me.btnX)
        Me.gbAlphabet.Controls.Add(Me.btnW)
        Me.gbAlphabet.Controls.Add(Me.txtSay)
        Me.gbAlphabet.Controls.Add(Me.btnV)
        Me.gbAlphabet.Controls.Add(Me.btnU)
        Me.gbAlphabet.Controls.Add(Me.btnT)
        Me.gbAlphabet.Controls.Add(Me.btnS)
        Me.gbAlphabet.Controls.Add(Me.btnR)
        Me.gbAlphabet.Controls.Add(Me.btnQ)
        Me.gbAlphabet.Controls.Add(Me.btnP)
        Me.gbAlphabet.Controls.Add(Me.btnO)
        Me.gbAlphabet.Controls.Add(Me.btnN)
        Me.gbAlphabet.Controls.Add(Me.btnM)
        Me.gbAlphabet.Controls.Add(Me.btnL)
        Me.gbAlphabet.Controls.Add(Me.btnK)
        Me.gbAlphabet.Controls.Add(Me.btnJ)
        Me.gbAlphabet.Controls.Add(Me.btnI)
        Me.gbAlphabet.Controls.Add(Me.btnH)
        Me.gbAlphabet.Controls.Add(Me.btnG)
        Me.gbAlphabet.Controls.Add(Me.btnF)
        Me.gbAlphabet.Controls.Add(Me.btnE)
        Me.gbAlphabet.Controls.Add(Me.btnD)
        Me.gbAlphabet.Controls.Add(Me.btnC)
        Me.gbAlphabet.Controls.Add(Me.btnB)
        Me.gbAlphabet.Controls.Add(Me.btnA)
        Me.gbAlphabet.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbAlphabet.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAlphabet.ForeColor = System.Drawing.Color.Red
        Me.gbAlphabet.Location = New System.Drawing.Point(101, 252)
        Me.gbAlphabet.Name = "gbAlphabet"
        Me.gbAlphabet.Size = New System.Drawing.Size(609, 221)
        Me.gbAlphabet.TabIndex = 3
        Me.gbAlphabet.TabStop = False
        Me.gbAlphabet.Text = "   Alphabet  "
        '
        'btnSay
        '
        Me.btnSay.BackColor = System.Drawing.Color.White
        Me.btnSay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSay.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSay.ForeColor = System.Drawing.Color.Blue
        Me.btnSay.Location = New System.Drawing.Point(385, 161)
        Me.btnSay.Name = "btnSay"
        Me.btnSay.Size = New System.Drawing.Size(95, 45)
        Me.btnSay.TabIndex = 27
        Me.btnSay.Text = "Say"
        Me.btnSay.UseVisualStyleBackColor = False
        '
        'btnClearSay
        '
        Me.btnClearSay.BackColor = System.Drawing.Color.White
        Me.btnClearSay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearSay.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearSay.ForeColor = System.Drawing.Color.Blue
        Me.btnClearSay.Location = New System.Drawing.Point(497, 161)
        Me.btnClearSay.Name = "btnClearSay"
        Me.btnClearSay.Size = New System.Drawing.Size(95, 45)
        Me.btnClearSay.TabIndex = 26
        Me.btnClearSay.Text = "Clear"
        Me.btnClearSay.UseVisualStyleBackColor = False
        '
        'btnZ
        '
        Me.btnZ.BackColor = System.Drawing.Color.White
        Me.btnZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZ.Location = New System.Drawing.Point(554, 96)
        Me.btnZ.Name = "btnZ"
        Me.btnZ.Size = New System.Drawing.Size(38, 50)
        Me.btnZ.TabIndex = 25
        Me.btnZ.Text = "Z"
        Me.btnZ.UseVisualStyleBackColor = False
        '
        'btnY
        '
        Me.btnY.BackColor = System.Drawing.Color.Black
        Me.btnY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnY.ForeColor = System.Drawing.Color.White
        Me.btnY.Location = New System.Drawing.Point(510, 96)
        Me.btnY.Name = "btnY"
        Me.btnY.Size = New System.Drawing.Size(38, 50)
        Me.btnY.TabIndex = 24
        Me.btnY.Text = "Y"
        Me.btnY.UseVisualStyleBackColor = False
        '
        'btnX
        '
        Me.btnX.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnX.ForeColor = System.Drawing.Color.Yellow
        Me.btnX.Location = New System.Drawing.Point(466, 96)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(38, 50)
        Me.btnX.TabIndex = 23
        Me.btnX.Text = "X"
        Me.btnX.UseVisualStyleBackColor = False
        '
        'btnW
        '
        Me.btnW.BackColor = System.Drawing.Color.MediumPurple
        Me.btnW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnW.ForeColor = System.Drawing.Color.Black
        Me.btnW.Location = New System.Drawing.Point(422, 96)
        Me.btnW.Name = "btnW"
        Me.btnW.Size = New System.Drawing.Size(38, 50)
        Me.btnW.TabIndex = 22
        Me.btnW.Text = "W"
        Me.btnW.UseVisualStyleBackColor = False
        '
        'txtSay
        '
        Me.txtSay.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSay.ForeColor = System.Drawing.Color.Blue
        Me.txtSay.Location = New System.Drawing.Point(26, 161)
        Me.txtSay.Name = "txtSay"
        Me.txtSay.Size = New System.Drawing.Size(353, 45)
        Me.txtSay.TabIndex = 7
        '
        'btnV
        '
        Me.btnV.BackColor = System.Drawing.Color.DarkGreen
        Me.btnV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnV.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnV.Location = New System.Drawing.Point(378, 96)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(38, 50)
        Me.btnV.TabIndex = 21
        Me.btnV.Text = "V"
        Me.btnV.UseVisualStyleBackColor = False
        '
        'btnU
        '
        Me.btnU.BackColor = System.Drawing.Color.White
        Me.btnU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnU.Location = New System.Drawing.Point(334, 96)
        Me.btnU.Name = "btnU"
        Me.btnU.Size = New System.Drawing.Size(38, 50)
        Me.btnU.TabIndex = 20
        Me.btnU.Text = "U"
        Me.btnU.UseVisualStyleBackColor = False
        '
        'btnT
        '
        Me.btnT.BackColor = System.Drawing.Color.Black
        Me.btnT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnT.ForeColor = System.Drawing.Color.White
        Me.btnT.Location = New System.Drawing.Point(290, 96)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(38, 50)
        Me.btnT.TabIndex = 19
        Me.btnT.Text = "T"
        Me.btnT.UseVisualStyleBackColor = False
        '
        'btnS
        '
        Me.btnS.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnS.ForeColor = System.Drawing.Color.Yellow
        Me.btnS.Location = New System.Drawing.Point(246, 96)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(38, 50)
        Me.btnS.TabIndex = 18
        Me.btnS.Text = "S"
        Me.btnS.UseVisualStyleBackColor = False
        '
        'btnR
        '
        Me.btnR.BackColor = System.Drawing.Color.MediumPurple
        Me.btnR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnR.ForeColor = System.Drawing.Color.Black
        Me.btnR.Location = New System.Drawing.Point(202, 96)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(38, 50)
        Me.btnR.TabIndex = 17
        Me.btnR.Text = "R"
        Me.btnR.UseVisualStyleBackColor = False
        '
        'btnQ
        '
        Me.btnQ.BackColor = System.Drawing.Color.DarkGreen
        Me.btnQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQ.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnQ.Location = New System.Drawing.Point(158, 96)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(38, 50)
        Me.btnQ.TabIndex = 16
        Me.btnQ.Text = "Q"
        Me.btnQ.UseVisualStyleBackColor = False
        '
        'btnP
        '
        Me.btnP.BackColor = System.Drawing.Color.White
        Me.btnP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnP.Location = New System.Drawing.Point(114, 96)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(38, 50)
        Me.btnP.TabIndex = 15
        Me.btnP.Text = "P"
        Me.btnP.UseVisualStyleBackColor = False
        '
        'btnO
        '
        Me.btnO.BackColor = System.Drawing.Color.Black
        Me.btnO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnO.ForeColor = System.Drawing.Color.White
        Me.btnO.Location = New System.Drawing.Point(70, 96)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(38, 50)
        Me.btnO.TabIndex = 14
        Me.btnO.Text = "O"
        Me.btnO.UseVisualStyleBackColor = False
        '
        'btnN
        '
        Me.btnN.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN.ForeColor = System.Drawing.Color.Yellow
        Me.btnN.Location = New System.Drawing.Point(26, 96)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(38, 50)
        Me.btnN.TabIndex = 13
        Me.btnN.Text = "N"
        Me.btnN.UseVisualStyleBackColor = False
        '
        'btnM
        '
        Me.btnM.BackColor = System.Drawing.Color.MediumPurple
        Me.btnM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnM.ForeColor = System.Drawing.Color.Black
        Me.btnM.Location = New System.Drawing.Point(554, 40)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(38, 50)
        Me.btnM.TabIndex = 12
        Me.btnM.Text = "M"
        Me.btnM.UseVisualStyleBackColor = False
        '
        'btnL
        '
        Me.btnL.BackColor = System.Drawing.Color.DarkGreen
        Me.btnL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnL.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnL.Location = New System.Drawing.Point(510, 40)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(38, 50)
        Me.btnL.TabIndex = 11
        Me.btnL.Text = "L"
        Me.btnL.UseVisualStyleBackColor = False
        '
        'btnK
        '
        Me.btnK.BackColor = System.Drawing.Color.White
        Me.btnK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnK.Location = New System.Drawing.Point(466, 40)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(38, 50)
        Me.btnK.TabIndex = 10
        Me.btnK.Text = "K"
        Me.btnK.UseVisualStyleBackColor = False
        '
        'btnJ
        '
        Me.btnJ.BackColor = System.Drawing.Color.Black
        Me.btnJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJ.ForeColor = System.Drawing.Color.White
        Me.btnJ.Location = New System.Drawing.Point(422, 40)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(38, 50)
        Me.btnJ.TabIndex = 9
        Me.btnJ.Text = "J"
        Me.btnJ.UseVisualStyleBackColor = False
        '
        'btnI
        '
        Me.btnI.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnI.ForeColor = System.Drawing.Color.Yellow
        Me.btnI.Location = New System.Drawing.Point(378, 40)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(38, 50)
        Me.btnI.TabIndex = 8
        Me.btnI.Text = "I"
        Me.btnI.UseVisualStyleBackColor = False
        '
        'btnH
        '
        Me.btnH.BackColor = System.Drawing.Color.MediumPurple
        Me.btnH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH.ForeColor = System.Drawing.Color.Black
        Me.btnH.Location = New System.Drawing.Point(334, 40)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(38, 50)
        Me.btnH.TabIndex = 7
        Me.btnH.Text = "H"
        Me.btnH.UseVisualStyleBackColor = False
        '
        'btnG
        '
        Me.btnG.BackColor = System.Drawing.Color.DarkGreen
        Me.btnG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnG.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnG.Location = New System.Drawing.Point(290, 40)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(38, 50)
        Me.btnG.TabIndex = 6
        Me.btnG.Text = "G"
        Me.btnG.UseVisualStyleBackColor = False
        '
        'btnF
        '
        Me.btnF.BackColor = System.Drawing.Color.White
        Me.btnF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnF.Location = New System.Drawing.Point(246, 40)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(38, 50)
        Me.btnF.TabIndex = 5
        Me.btnF.Text = "F"
        Me.btnF.UseVisualStyleBackColor = False
        '
        'btnE
        '
        Me.btnE.BackColor = System.Drawing.Color.Black
        Me.btnE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnE.ForeColor = System.Drawing.Color.White
        Me.btnE.Location = New System.Drawing.Point(202, 40)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(38, 50)
        Me.btnE.TabIndex = 4
        Me.btnE.Text = "E"
        Me.btnE.UseVisualStyleBackColor = False
        '
        'btnD
        '
        Me.btnD.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnD.ForeColor = System.Drawing.Color.Yellow
        Me.btnD.Location = New System.Drawing.Point(158, 40)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(38, 50)
        Me.btnD.TabIndex = 3
        Me.btnD.Text = "D"
        Me.btnD.UseVisualStyleBackColor = False
        '
        'btnC
        '
        Me.btnC.BackColor = System.Drawing.Color.MediumPurple
        Me.btnC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnC.ForeColor = System.Drawing.Color.Black
        Me.btnC.Location = New System.Drawing.Point(114, 40)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(38, 50)
        Me.btnC.TabIndex = 2
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = False
        '
        'btnB
        '
        Me.btnB.BackColor = System.Drawing.Color.DarkGreen
        Me.btnB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnB.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnB.Location = New System.Drawing.Point(70, 40)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(38, 50)
        Me.btnB.TabIndex = 1
        Me.btnB.Text = "B"
        Me.btnB.UseVisualStyleBackColor = False
        '
        'btnA
        '
        Me.btnA.BackColor = System.Drawing.Color.White
        Me.btnA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnA.Location = New System.Drawing.Point(26, 40)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(38, 50)
        Me.btnA.TabIndex = 0
        Me.btnA.Text = "A"
        Me.btnA.UseVisualStyleBackColor = False
        '
        'gbNumbers
        '
        Me.gbNumbers.Controls.Add(Me.chkMinus)
        Me.gbNumbers.Controls.Add(Me.chkPlus)
        Me.gbNumbers.Controls.Add(Me.txtAnswer)
        Me.gbNumbers.Controls.Add(Me.btnClear)
        Me.gbNumbers.Controls.Add(Me.btnEnter)
        Me.gbNumbers.Controls.Add(Me.txtNum2)
        Me.gbNumbers.Controls.Add(Me.lblSign)
        Me.gbNumbers.Controls.Add(Me.lblEquals)
        Me.gbNumbers.Controls.Add(Me.txtNum1)
        Me.gbNumbers.Controls.Add(Me.btnMinus)
        Me.gbNumbers.Controls.Add(Me.btnPlus)
        Me.gbNumbers.Controls.Add(Me.btn0)
        Me.gbNumbers.Controls.Add(Me.btn9)
        Me.gbNumbers.Controls.Add(Me.btn8)
        Me.gbNumbers.Controls.Add(Me.btn7)
        Me.gbNumbers.Controls.Add(Me.btn6)
        Me.gbNumbers.Controls.Add(Me.btn5)
        Me.gbNumbers.Controls.Add(Me.btn4)
        Me.gbNumbers.Controls.Add(Me.btn3)
        Me.gbNumbers.Controls.Add(Me.btn2)
        Me.gbNumbers.Controls.Add(Me.btn1)
        Me.gbNumbers.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNumbers.Location = New System.Drawing.Point(12, 73)
        Me.gbNumbers.Name = "gbNumbers"
        Me.gbNumbers.Size = New System.Drawing.Size(785, 161)
        Me.gbNumbers.TabIndex = 4
        Me.gbNumbers.TabStop = False
        Me.gbNumbers.Text = "  Numbers  "
        '
        'chkMinus
        '
        Me.chkMinus.AutoSize = True
        Me.chkMinus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMinus.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMinus.ForeColor = System.Drawing.Color.Blue
        Me.chkMinus.Location = New System.Drawing.Point(659, 126)
        Me.chkMinus.Name = "chkMinus"
        Me.chkMinus.Size = New System.Drawing.Size(119, 27)
        Me.chkMinus.TabIndex = 22
        Me.chkMinus.Text = "Subtraction"
        Me.chkMinus.UseVisualStyleBackColor = True
        '
        'chkPlus
        '
        Me.chkPlus.AutoSize = True
        Me.chkPlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPlus.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlus.ForeColor = System.Drawing.Color.Blue
        Me.chkPlus.Location = New System.Drawing.Point(659, 93)
        Me.chkPlus.Name = "chkPlus"
        Me.chkPlus.Size = New System.Drawing.Size(91, 27)
        Me.chkPlus.TabIndex = 21
        Me.chkPlus.Text = "Addition"
        Me.chkPlus.UseVisualStyleBackColor = True
        '
        'txtAnswer
        '
        Me.txtAnswer.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswer.ForeColor = System.Drawing.Color.Blue
        Me.txtAnswer.Location = New System.Drawing.Point(291, 93)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(101, 45)
        Me.txtAnswer.TabIndex = 20
        Me.txtAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.White
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClear.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.Blue
        Me.btnClear.Location = New System.Drawing.Point(511, 96)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(82, 38)
        Me.btnClear.TabIndex = 19
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.Color.White
        Me.btnEnter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnter.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.ForeColor = System.Drawing.Color.Blue
        Me.btnEnter.Location = New System.Drawing.Point(414, 96)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(88, 38)
        Me.btnEnter.TabIndex = 18
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'txtNum2
        '
        Me.txtNum2.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum2.ForeColor = System.Drawing.Color.Blue
        Me.txtNum2.Location = New System.Drawing.Point(151, 93)
        Me.txtNum2.Name = "txtNum2"
        Me.txtNum2.Size = New System.Drawing.Size(55, 45)
        Me.txtNum2.TabIndex = 17
        Me.txtNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSign
        '
        Me.lblSign.AutoSize = True
        Me.lblSign.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSign.ForeColor = System.Drawing.Color.Blue
        Me.lblSign.Location = New System.Drawing.Point(101, 96)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Size = New System.Drawing.Size(33, 38)
        Me.lblSign.TabIndex = 16
        Me.lblSign.Text = "+"
        Me.lblSign.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEquals
        '
        Me.lblEquals.AutoSize = True
        Me.lblEquals.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals.ForeColor = System.Drawing.Color.Blue
        Me.lblEquals.Location = New System.Drawing.Point(235, 96)
        Me.lblEquals.Name = "lblEquals"
        Me.lblEquals.Size = New System.Drawing.Size(33, 38)
        Me.lblEquals.TabIndex = 15
        Me.lblEquals.Text = "="
        Me.lblEquals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNum1
        '
        Me.txtNum1.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum1.ForeColor = System.Drawing.Color.Blue
        Me.txtNum1.Location = New System.Drawing.Point(29, 93)
        Me.txtNum1.Name = "txtNum1"
        Me.txtNum1.Size = New System.Drawing.Size(55, 45)
        Me.txtNum1.TabIndex = 14
        Me.txtNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnMinus
        '
        Me.btnMinus.BackColor = System.Drawing.Color.White
        Me.btnMinus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMinus.Location = New System.Drawing.Point(732, 32)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(38, 50)
        Me.btnMinus.TabIndex = 12
        Me.btnMinus.Text = "-"
        Me.btnMinus.UseVisualStyleBackColor = False
        '
        'btnPlus
        '
        Me.btnPlus.BackColor = System.Drawing.Color.White
        Me.btnPlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPlus.Location = New System.Drawing.Point(688, 32)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(38, 50)
        Me.btnPlus.TabIndex = 11
        Me.btnPlus.Text = "+"
        Me.btnPlus.UseVisualStyleBackColor = False
        '
        'btn0
        '
        Me.btn0.BackColor = System.Drawing.Color.White
        Me.btn0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn0.Location = New System.Drawing.Point(593, 32)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(38, 50)
        Me.btn0.TabIndex = 10
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.Color.White
        Me.btn9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn9.Location = New System.Drawing.Point(530, 32)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(38, 50)
        Me.btn9.TabIndex = 9
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.Color.White
        Me.btn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn8.Location = New System.Drawing.Point(467, 32)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(38, 50)
        Me.btn8.TabIndex = 8
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.Color.White
        Me.btn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn7.Location = New System.Drawing.Point(404, 32)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(38, 50)
        Me.btn7.TabIndex = 7
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.Color.White
        Me.btn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn6.Location = New System.Drawing.Point(341, 32)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(38, 50)
        Me.btn6.TabIndex = 6
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.White
        Me.btn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn5.Location = New System.Drawing.Point(278, 32)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(38, 50)
        Me.btn5.TabIndex = 5
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.White
        Me.btn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn4.Location = New System.Drawing.Point(215, 32)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(38, 50)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.White
        Me.btn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3.Location = New System.Drawing.Point(152, 32)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(38, 50)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.White
        Me.btn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2.Location = New System.Drawing.Point(89, 32)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(38, 50)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.White
        Me.btn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1.Location = New System.Drawing.Point(26, 32)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(38, 50)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'gbSelect
        '
        Me.gbSelect.Controls.Add(Me.btnVeryGood)
        Me.gbSelect.Controls.Add(Me.btnPDF)
        Me.gbSelect.Controls.Add(Me.btnPPT)
        Me.gbSelect.Controls.Add(Me.chkSpelling)
        Me.gbSelect.Controls.Add(Me.chkRealAnimals)
        Me.gbSelect.Controls.Add(Me.chkFruit)
        Me.gbSelect.Controls.Add(Me.chkNumbers)
        Me.gbSelect.Controls.Add(Me.chkAlphabet)
        Me.gbSelect.Location = New System.Drawing.Point(814, 85)
        Me.gbSelect.Name = "gbSelect"
        Me.gbSelect.Size = New System.Drawing.Size(182, 405)
        Me.gbSelect.TabIndex = 11
        Me.gbSelect.TabStop = False
        '
        'btnVeryGood
        '
        Me.btnVeryGood.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVeryGood.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVeryGood.ForeColor = System.Drawing.Color.Blue
        Me.btnVeryGood.Location = New System.Drawing.Point(17, 333)
        Me.btnVeryGood.Name = "btnVeryGood"
        Me.btnVeryGood.Size = New System.Drawing.Size(151, 55)
        Me.btnVeryGood.TabIndex = 7
        Me.btnVeryGood.Text = "The Very Good Button"
        Me.tTip.SetToolTip(Me.btnVeryGood, "Says 'Very Good' and Childs name")
        Me.btnVeryGood.UseVisualStyleBackColor = True
        '
        'btnPDF
        '
        Me.btnPDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPDF.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPDF.ForeColor = System.Drawing.Color.Blue
        Me.btnPDF.Location = New System.Drawing.Point(17, 269)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(151, 55)
        Me.btnPDF.TabIndex = 6
        Me.btnPDF.Text = "PDF Document Reader"
        Me.tTip.SetToolTip(Me.btnPDF, "Open a PDF Document")
        Me.btnPDF.UseVisualStyleBackColor = True
        '
        'btnPPT
        '
        Me.btnPPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPPT.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPPT.ForeColor = System.Drawing.Color.Blue
        Me.btnPPT.Location = New System.Drawing.Point(17, 208)
        Me.btnPPT.Name = "btnPPT"
        Me.btnPPT.Size = New System.Drawing.Size(151, 55)
        Me.btnPPT.TabIndex = 5
        Me.btnPPT.Text = "PowerPoint Presentation"
        Me.tTip.SetToolTip(Me.btnPPT, "Show a PowerPoint Presentation")
        Me.btnPPT.UseVisualStyleBackColor = True
        '
        'chkSpelling
        '
        Me.chkSpelling.AutoSize = True
        Me.chkSpelling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSpelling.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpelling.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chkSpelling.Location = New System.Drawing.Point(13, 171)
        Me.chkSpelling.Name = "chkSpelling"
        Me.chkSpelling.Size = New System.Drawing.Size(110, 34)
        Me.chkSpelling.TabIndex = 4
        Me.chkSpelling.Text = "Spelling"
        Me.tTip.SetToolTip(Me.chkSpelling, "3 letter words")
        Me.chkSpelling.UseVisualStyleBackColor = True
        '
        'chkRealAnimals
        '
        Me.chkRealAnimals.AutoSize = True
        Me.chkRealAnimals.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRealAnimals.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRealAnimals.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chkRealAnimals.Location = New System.Drawing.Point(13, 135)
        Me.chkRealAnimals.Name = "chkRealAnimals"
        Me.chkRealAnimals.Size = New System.Drawing.Size(160, 34)
        Me.chkRealAnimals.TabIndex = 3
        Me.chkRealAnimals.Text = "Real Animals"
        Me.tTip.SetToolTip(Me.chkRealAnimals, "Alphabet Real Animals")
        Me.chkRealAnimals.UseVisualStyleBackColor = True
        '
        'chkFruit
        '
        Me.chkFruit.AutoSize = True
        Me.chkFruit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkFruit.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFruit.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chkFruit.Location = New System.Drawing.Point(13, 95)
        Me.chkFruit.Name = "chkFruit"
        Me.chkFruit.Size = New System.Drawing.Size(82, 34)
        Me.chkFruit.TabIndex = 2
        Me.chkFruit.Text = "Fruit"
        Me.tTip.SetToolTip(Me.chkFruit, "Alphabet Fruit")
        Me.chkFruit.UseVisualStyleBackColor = True
        '
        'chkNumbers
        '
        Me.chkNumbers.AutoSize = True
        Me.chkNumbers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkNumbers.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNumbers.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chkNumbers.Location = New System.Drawing.Point(13, 57)
        Me.chkNumbers.Name = "chkNumbers"
        Me.chkNumbers.Size = New System.Drawing.Size(120, 34)
        Me.chkNumbers.TabIndex = 1
        Me.chkNumbers.Text = "Numbers"
        Me.tTip.SetToolTip(Me.chkNumbers, "Addition, Subtraction")
        Me.chkNumbers.UseVisualStyleBackColor = True
        '
        'chkAlphabet
        '
        Me.chkAlphabet.AutoSize = True
        Me.chkAlphabet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAlphabet.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAlphabet.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chkAlphabet.Location = New System.Drawing.Point(13, 17)
        Me.chkAlphabet.Name = "chkAlphabet"
        Me.chkAlphabet.Size = New System.Drawing.Size(140, 34)
        Me.chkAlphabet.TabIndex = 0
        Me.chkAlphabet.Text = "A is for..."
        Me.tTip.SetToolTip(Me.chkAlphabet, "Alphabet Animals")
        Me.chkAlphabet.UseVisualStyleBackColor = True
        '
        'btnSPSay
        '
        Me.btnSPSay.BackColor = System.Drawing.Color.White
        Me.btnSPSay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPSay.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSPSay.ForeColor = System.Drawing.Color.Blue
        Me.btnSPSay.Location = New System.Drawing.Point(385, 301)
        Me.btnSPSay.Name = "btnSPSay"
        Me.btnSPSay.Size = New System.Drawing.Size(95, 45)
        Me.btnSPSay.TabIndex = 27
        Me.btnSPSay.Text = "Say"
        Me.tTip.SetToolTip(Me.btnSPSay, "Say Contents of Textbox")
        Me.btnSPSay.UseVisualStyleBackColor = False
        '
        'btnSPClear
        '
        Me.btnSPClear.BackColor = System.Drawing.Color.White
        Me.btnSPClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPClear.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSPClear.ForeColor = System.Drawing.Color.Blue
        Me.btnSPClear.Location = New System.Drawing.Point(572, 301)
        Me.btnSPClear.Name = "btnSPClear"
        Me.btnSPClear.Size = New System.Drawing.Size(95, 45)
        Me.btnSPClear.TabIndex = 26
        Me.btnSPClear.Text = "Clear"
        Me.tTip.SetToolTip(Me.btnSPClear, "Clear Contents of Textbox")
        Me.btnSPClear.UseVisualStyleBackColor = False
        '
        'btnPrevious
        '
        Me.btnPrevious.BackColor = System.Drawing.Color.White
        Me.btnPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrevious.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevious.ForeColor = System.Drawing.Color.Blue
        Me.btnPrevious.Location = New System.Drawing.Point(572, 206)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(95, 45)
        Me.btnPrevious.TabIndex = 29
        Me.btnPrevious.Text = "<"
        Me.tTip.SetToolTip(Me.btnPrevious, "Go Back 1 Word")
        Me.btnPrevious.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.White
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.Color.Blue
        Me.btnNext.Location = New System.Drawing.Point(572, 253)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(95, 45)
        Me.btnNext.TabIndex = 30
        Me.btnNext.Text = ">"
        Me.tTip.SetToolTip(Me.btnNext, "Next Word")
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'chkCaps
        '
        Me.chkCaps.AutoSize = True
        Me.chkCaps.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCaps.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chkCaps.Location = New System.Drawing.Point(827, 65)
        Me.chkCaps.Name = "chkCaps"
        Me.chkCaps.Size = New System.Drawing.Size(90, 27)
        Me.chkCaps.TabIndex = 17
        Me.chkCaps.Text = "Capitals"
        Me.tTip.SetToolTip(Me.chkCaps, "Check for Caps, uncheck for Lower case")
        Me.chkCaps.UseVisualStyleBackColor = True
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Blue
        Me.lblName.Location = New System.Drawing.Point(165, 25)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(203, 38)
        Me.lblName.TabIndex = 14
        Me.lblName.Text = "Childs Name :"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.Color.Blue
        Me.txtName.Location = New System.Drawing.Point(385, 22)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(353, 45)
        Me.txtName.TabIndex = 15
        '
        'gbSpelling
        '
        Me.gbSpelling.Controls.Add(Me.lstWords)
        Me.gbSpelling.Controls.Add(Me.btnNext)
        Me.gbSpelling.Controls.Add(Me.btnPrevious)
        Me.gbSpelling.Controls.Add(Me.lblSpell)
        Me.gbSpelling.Controls.Add(Me.btnSPSay)
        Me.gbSpelling.Controls.Add(Me.btnSPClear)
        Me.gbSpelling.Controls.Add(Me.btnSPZ)
        Me.gbSpelling.Controls.Add(Me.btnSPY)
        Me.gbSpelling.Controls.Add(Me.btnSPX)
        Me.gbSpelling.Controls.Add(Me.btnSPW)
        Me.gbSpelling.Controls.Add(Me.txtSpell)
        Me.gbSpelling.Controls.Add(Me.btnSPV)
        Me.gbSpelling.Controls.Add(Me.btnSPU)
        Me.gbSpelling.Controls.Add(Me.btnSPT)
        Me.gbSpelling.Controls.Add(Me.btnSPS)
        Me.gbSpelling.Controls.Add(Me.btnSPR)
        Me.gbSpelling.Controls.Add(Me.btnSPQ)
        Me.gbSpelling.Controls.Add(Me.btnSPP)
        Me.gbSpelling.Controls.Add(Me.btnSPO)
        Me.gbSpelling.Controls.Add(Me.btnSPN)
        Me.gbSpelling.Controls.Add(Me.btnSPM)
        Me.gbSpelling.Controls.Add(Me.btnSPL)
        Me.gbSpelling.Controls.Add(Me.btnSPK)
        Me.gbSpelling.Controls.Add(Me.btnSPJ)
        Me.gbSpelling.Controls.Add(Me.btnSPI)
        Me.gbSpelling.Controls.Add(Me.btnSPH)
        Me.gbSpelling.Controls.Add(Me.btnSPG)
        Me.gbSpelling.Controls.Add(Me.btnSPF)
        Me.gbSpelling.Controls.Add(Me.btnSPE)
        Me.gbSpelling.Controls.Add(Me.btnSPD)
        Me.gbSpelling.Controls.Add(Me.btnSPC)
        Me.gbSpelling.Controls.Add(Me.btnSPB)
        Me.gbSpelling.Controls.Add(Me.btnSPA)
        Me.gbSpelling.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbSpelling.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSpelling.ForeColor = System.Drawing.Color.Red
        Me.gbSpelling.Location = New System.Drawing.Point(56, 304)
        Me.gbSpelling.Name = "gbSpelling"
        Me.gbSpelling.Size = New System.Drawing.Size(682, 361)
        Me.gbSpelling.TabIndex = 16
        Me.gbSpelling.TabStop = False
        Me.gbSpelling.Text = "   Spelling   "
        '
        'lstWords
        '
        Me.lstWords.FormattingEnabled = True
        Me.lstWords.ItemHeight = 35
        Me.lstWords.Location = New System.Drawing.Point(191, 352)
        Me.lstWords.Name = "lstWords"
        Me.lstWords.Size = New System.Drawing.Size(158, 39)
        Me.lstWords.TabIndex = 31
        Me.lstWords.Visible = False
        '
        'lblSpell
        '
        Me.lblSpell.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpell.ForeColor = System.Drawing.Color.Blue
        Me.lblSpell.Location = New System.Drawing.Point(26, 215)
        Me.lblSpell.Name = "lblSpell"
        Me.lblSpell.Size = New System.Drawing.Size(259, 63)
        Me.lblSpell.TabIndex = 28
        Me.lblSpell.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSPZ
        '
        Me.btnSPZ.BackColor = System.Drawing.Color.White
        Me.btnSPZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPZ.Location = New System.Drawing.Point(610, 150)
        Me.btnSPZ.Name = "btnSPZ"
        Me.btnSPZ.Size = New System.Drawing.Size(57, 50)
        Me.btnSPZ.TabIndex = 25
        Me.btnSPZ.Text = "z"
        Me.btnSPZ.UseVisualStyleBackColor = False
        '
        'btnSPY
        '
        Me.btnSPY.BackColor = System.Drawing.Color.Black
        Me.btnSPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPY.ForeColor = System.Drawing.Color.White
        Me.btnSPY.Location = New System.Drawing.Point(535, 150)
        Me.btnSPY.Name = "btnSPY"
        Me.btnSPY.Size = New System.Drawing.Size(57, 50)
        Me.btnSPY.TabIndex = 24
        Me.btnSPY.Text = "y"
        Me.btnSPY.UseVisualStyleBackColor = False
        '
        'btnSPX
        '
        Me.btnSPX.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnSPX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPX.ForeColor = System.Drawing.Color.Yellow
        Me.btnSPX.Location = New System.Drawing.Point(460, 150)
        Me.btnSPX.Name = "btnSPX"
        Me.btnSPX.Size = New System.Drawing.Size(57, 50)
        Me.btnSPX.TabIndex = 23
        Me.btnSPX.Text = "x"
        Me.btnSPX.UseVisualStyleBackColor = False
        '
        'btnSPW
        '
        Me.btnSPW.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSPW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPW.ForeColor = System.Drawing.Color.Black
        Me.btnSPW.Location = New System.Drawing.Point(386, 150)
        Me.btnSPW.Name = "btnSPW"
        Me.btnSPW.Size = New System.Drawing.Size(56, 50)
        Me.btnSPW.TabIndex = 22
        Me.btnSPW.Text = "w"
        Me.btnSPW.UseVisualStyleBackColor = False
        '
        'txtSpell
        '
        Me.txtSpell.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpell.ForeColor = System.Drawing.Color.Blue
        Me.txtSpell.Location = New System.Drawing.Point(36, 281)
        Me.txtSpell.Name = "txtSpell"
        Me.txtSpell.Size = New System.Drawing.Size(233, 74)
        Me.txtSpell.TabIndex = 7
        '
        'btnSPV
        '
        Me.btnSPV.BackColor = System.Drawing.Color.DarkGreen
        Me.btnSPV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPV.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnSPV.Location = New System.Drawing.Point(311, 150)
        Me.btnSPV.Name = "btnSPV"
        Me.btnSPV.Size = New System.Drawing.Size(56, 50)
        Me.btnSPV.TabIndex = 21
        Me.btnSPV.Text = "v"
        Me.btnSPV.UseVisualStyleBackColor = False
        '
        'btnSPU
        '
        Me.btnSPU.BackColor = System.Drawing.Color.White
        Me.btnSPU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPU.Location = New System.Drawing.Point(235, 150)
        Me.btnSPU.Name = "btnSPU"
        Me.btnSPU.Size = New System.Drawing.Size(57, 50)
        Me.btnSPU.TabIndex = 20
        Me.btnSPU.Text = "u"
        Me.btnSPU.UseVisualStyleBackColor = False
        '
        'btnSPT
        '
        Me.btnSPT.BackColor = System.Drawing.Color.Black
        Me.btnSPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPT.ForeColor = System.Drawing.Color.White
        Me.btnSPT.Location = New System.Drawing.Point(160, 150)
        Me.btnSPT.Name = "btnSPT"
        Me.btnSPT.Size = New System.Drawing.Size(57, 50)
        Me.btnSPT.TabIndex = 19
        Me.btnSPT.Text = "t"
        Me.btnSPT.UseVisualStyleBackColor = False
        '
        'btnSPS
        '
        Me.btnSPS.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnSPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPS.ForeColor = System.Drawing.Color.Yellow
        Me.btnSPS.Location = New System.Drawing.Point(85, 150)
        Me.btnSPS.Name = "btnSPS"
        Me.btnSPS.Size = New System.Drawing.Size(57, 50)
        Me.btnSPS.TabIndex = 18
        Me.btnSPS.Text = "s"
        Me.btnSPS.UseVisualStyleBackColor = False
        '
        'btnSPR
        '
        Me.btnSPR.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSPR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPR.ForeColor = System.Drawing.Color.Black
        Me.btnSPR.Location = New System.Drawing.Point(10, 150)
        Me.btnSPR.Name = "btnSPR"
        Me.btnSPR.Size = New System.Drawing.Size(57, 50)
        Me.btnSPR.TabIndex = 17
        Me.btnSPR.Text = "r"
        Me.btnSPR.UseVisualStyleBackColor = False
        '
        'btnSPQ
        '
        Me.btnSPQ.BackColor = System.Drawing.Color.DarkGreen
        Me.btnSPQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPQ.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnSPQ.Location = New System.Drawing.Point(610, 94)
        Me.btnSPQ.Name = "btnSPQ"
        Me.btnSPQ.Size = New System.Drawing.Size(57, 50)
        Me.btnSPQ.TabIndex = 16
        Me.btnSPQ.Text = "q"
        Me.btnSPQ.UseVisualStyleBackColor = False
        '
        'btnSPP
        '
        Me.btnSPP.BackColor = System.Drawing.Color.White
        Me.btnSPP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPP.Location = New System.Drawing.Point(535, 94)
        Me.btnSPP.Name = "btnSPP"
        Me.btnSPP.Size = New System.Drawing.Size(57, 50)
        Me.btnSPP.TabIndex = 15
        Me.btnSPP.Text = "p"
        Me.btnSPP.UseVisualStyleBackColor = False
        '
        'btnSPO
        '
        Me.btnSPO.BackColor = System.Drawing.Color.Black
        Me.btnSPO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPO.ForeColor = System.Drawing.Color.White
        Me.btnSPO.Location = New System.Drawing.Point(460, 94)
        Me.btnSPO.Name = "btnSPO"
        Me.btnSPO.Size = New System.Drawing.Size(57, 50)
        Me.btnSPO.TabIndex = 14
        Me.btnSPO.Text = "o"
        Me.btnSPO.UseVisualStyleBackColor = False
        '
        'btnSPN
        '
        Me.btnSPN.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnSPN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPN.ForeColor = System.Drawing.Color.Yellow
        Me.btnSPN.Location = New System.Drawing.Point(386, 94)
        Me.btnSPN.Name = "btnSPN"
        Me.btnSPN.Size = New System.Drawing.Size(57, 50)
        Me.btnSPN.TabIndex = 13
        Me.btnSPN.Text = "n"
        Me.btnSPN.UseVisualStyleBackColor = False
        '
        'btnSPM
        '
        Me.btnSPM.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSPM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPM.ForeColor = System.Drawing.Color.Black
        Me.btnSPM.Location = New System.Drawing.Point(310, 94)
        Me.btnSPM.Name = "btnSPM"
        Me.btnSPM.Size = New System.Drawing.Size(57, 50)
        Me.btnSPM.TabIndex = 12
        Me.btnSPM.Text = "m"
        Me.btnSPM.UseVisualStyleBackColor = False
        '
        'btnSPL
        '
        Me.btnSPL.BackColor = System.Drawing.Color.DarkGreen
        Me.btnSPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPL.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnSPL.Location = New System.Drawing.Point(235, 94)
        Me.btnSPL.Name = "btnSPL"
        Me.btnSPL.Size = New System.Drawing.Size(57, 50)
        Me.btnSPL.TabIndex = 11
        Me.btnSPL.Text = "l"
        Me.btnSPL.UseVisualStyleBackColor = False
        '
        'btnSPK
        '
        Me.btnSPK.BackColor = System.Drawing.Color.White
        Me.btnSPK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPK.Location = New System.Drawing.Point(160, 94)
        Me.btnSPK.Name = "btnSPK"
        Me.btnSPK.Size = New System.Drawing.Size(57, 50)
        Me.btnSPK.TabIndex = 10
        Me.btnSPK.Text = "k"
        Me.btnSPK.UseVisualStyleBackColor = False
        '
        'btnSPJ
        '
        Me.btnSPJ.BackColor = System.Drawing.Color.Black
        Me.btnSPJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPJ.ForeColor = System.Drawing.Color.White
        Me.btnSPJ.Location = New System.Drawing.Point(85, 94)
        Me.btnSPJ.Name = "btnSPJ"
        Me.btnSPJ.Size = New System.Drawing.Size(57, 50)
        Me.btnSPJ.TabIndex = 9
        Me.btnSPJ.Text = "j"
        Me.btnSPJ.UseVisualStyleBackColor = False
        '
        'btnSPI
        '
        Me.btnSPI.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnSPI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPI.ForeColor = System.Drawing.Color.Yellow
        Me.btnSPI.Location = New System.Drawing.Point(10, 94)
        Me.btnSPI.Name = "btnSPI"
        Me.btnSPI.Size = New System.Drawing.Size(57, 50)
        Me.btnSPI.TabIndex = 8
        Me.btnSPI.Text = "i"
        Me.btnSPI.UseVisualStyleBackColor = False
        '
        'btnSPH
        '
        Me.btnSPH.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSPH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPH.ForeColor = System.Drawing.Color.Black
        Me.btnSPH.Location = New System.Drawing.Point(535, 40)
        Me.btnSPH.Name = "btnSPH"
        Me.btnSPH.Size = New System.Drawing.Size(57, 50)
        Me.btnSPH.TabIndex = 7
        Me.btnSPH.Text = "h"
        Me.btnSPH.UseVisualStyleBackColor = False
        '
        'btnSPG
        '
        Me.btnSPG.BackColor = System.Drawing.Color.DarkGreen
        Me.btnSPG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPG.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnSPG.Location = New System.Drawing.Point(460, 40)
        Me.btnSPG.Name = "btnSPG"
        Me.btnSPG.Size = New System.Drawing.Size(57, 50)
        Me.btnSPG.TabIndex = 6
        Me.btnSPG.Text = "g"
        Me.btnSPG.UseVisualStyleBackColor = False
        '
        'btnSPF
        '
        Me.btnSPF.BackColor = System.Drawing.Color.White
        Me.btnSPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPF.Location = New System.Drawing.Point(386, 40)
        Me.btnSPF.Name = "btnSPF"
        Me.btnSPF.Size = New System.Drawing.Size(56, 50)
        Me.btnSPF.TabIndex = 5
        Me.btnSPF.Text = "f"
        Me.btnSPF.UseVisualStyleBackColor = False
        '
        'btnSPE
        '
        Me.btnSPE.BackColor = System.Drawing.Color.Black
        Me.btnSPE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPE.ForeColor = System.Drawing.Color.White
        Me.btnSPE.Location = New System.Drawing.Point(311, 40)
        Me.btnSPE.Name = "btnSPE"
        Me.btnSPE.Size = New System.Drawing.Size(56, 50)
        Me.btnSPE.TabIndex = 4
        Me.btnSPE.Text = "e"
        Me.btnSPE.UseVisualStyleBackColor = False
        '
        'btnSPD
        '
        Me.btnSPD.BackColor = System.Drawing.Color.DarkKhaki
        Me.btnSPD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPD.ForeColor = System.Drawing.Color.Yellow
        Me.btnSPD.Location = New System.Drawing.Point(235, 40)
        Me.btnSPD.Name = "btnSPD"
        Me.btnSPD.Size = New System.Drawing.Size(57, 50)
        Me.btnSPD.TabIndex = 3
        Me.btnSPD.Text = "d"
        Me.btnSPD.UseVisualStyleBackColor = False
        '
        'btnSPC
        '
        Me.btnSPC.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPC.ForeColor = System.Drawing.Color.Black
        Me.btnSPC.Location = New System.Drawing.Point(160, 40)
        Me.btnSPC.Name = "btnSPC"
        Me.btnSPC.Size = New System.Drawing.Size(57, 50)
        Me.btnSPC.TabIndex = 2
        Me.btnSPC.Text = "c"
        Me.btnSPC.UseVisualStyleBackColor = False
        '
        'btnSPB
        '
        Me.btnSPB.BackColor = System.Drawing.Color.DarkGreen
        Me.btnSPB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPB.ForeColor = System.Drawing.Color.Chartreuse
        Me.btnSPB.Location = New System.Drawing.Point(85, 40)
        Me.btnSPB.Name = "btnSPB"
        Me.btnSPB.Size = New System.Drawing.Size(57, 50)
        Me.btnSPB.TabIndex = 1
        Me.btnSPB.Text = "b"
        Me.btnSPB.UseVisualStyleBackColor = False
        '
        'btnSPA
        '
        Me.btnSPA.BackColor = System.Drawing.Color.White
        Me.btnSPA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSPA.Location = New System.Drawing.Point(10, 40)
        Me.btnSPA.Name = "btnSPA"
        Me.btnSPA.Size = New System.Drawing.Size(57, 50)
        Me.btnSPA.TabIndex = 0
        Me.btnSPA.Text = "a"
        Me.btnSPA.UseVisualStyleBackColor = False
        '
        'nudSpeechSpeed
        '
        Me.nudSpeechSpeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudSpeechSpeed.Location = New System.Drawing.Point(827, 43)
        Me.nudSpeechSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudSpeechSpeed.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudSpeechSpeed.Name = "nudSpeechSpeed"
        Me.nudSpeechSpeed.Size = New System.Drawing.Size(60, 20)
        Me.nudSpeechSpeed.TabIndex = 18
        Me.nudSpeechSpeed.Value = New Decimal(New Integer() {6, 0, 0, -2147483648})
        '
        'nudVolume
        '
        Me.nudVolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudVolume.Location = New System.Drawing.Point(827, 12)
        Me.nudVolume.Name = "nudVolume"
        Me.nudVolume.Size = New System.Drawing.Size(60, 20)
        Me.nudVolume.TabIndex = 19
        Me.nudVolume.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(887, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Volume"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(887, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Voice Rate"
        '
        'ProcessPPT
        '
        Me.ProcessPPT.StartInfo.Domain = ""
        Me.ProcessPPT.StartInfo.FileName = "C:\Program Files\Microsoft Office\Office12\PPTVIEW.EXE"
        Me.ProcessPPT.StartInfo.LoadUserProfile = False
        Me.ProcessPPT.StartInfo.Password = Nothing
        Me.ProcessPPT.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessPPT.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessPPT.StartInfo.UserName = ""
        Me.ProcessPPT.StartInfo.WorkingDirectory = "C:\Program Files\Microsoft Office\Office12"
        Me.ProcessPPT.SynchronizingObject = Me
        '
        'ProcessPDF
        '
        Me.ProcessPDF.StartInfo.Domain = ""
        Me.ProcessPDF.StartInfo.FileName = "C:\Program Files\Adobe\Reader 8.0\Reader\AcroRd32.exe"
        Me.ProcessPDF.StartInfo.LoadUserProfile = True
        Me.ProcessPDF.StartInfo.Password = Nothing
        Me.ProcessPDF.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessPDF.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessPDF.StartInfo.UserName = ""
        Me.ProcessPDF.StartInfo.WorkingDirectory = "C:\Program Files\Adobe\Reader 8.0\Reader"
        Me.ProcessPDF.SynchronizingObject = Me
        '
        'frmCLC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(1008, 732)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudVolume)
        Me.Controls.Add(Me.nudSpeechSpeed)
        Me.Controls.Add(Me.chkCaps)
        Me.Controls.Add(Me.gbSpelling)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.gbSelect)
        Me.Controls.Add(Me.gbNumbers)
        Me.Controls.Add(Me.gbAlphabet)
        Me.Controls.Add(Me.lblIsFor)
        Me.Controls.Add(Me.pbAnimal)
        Me.Controls.Add(Me.pbLetter)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCLC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Child Learning Center"
        CType(Me.pbLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAlphabet.ResumeLayout(False)
        Me.gbAlphabet.PerformLayout()
        Me.gbNumbers.ResumeLayout(False)
        Me.gbNumbers.PerformLayout()
        Me.gbSelect.ResumeLayout(False)
        Me.gbSelect.PerformLayout()
        Me.gbSpelling.ResumeLayout(False)
        Me.gbSpelling.PerformLayout()
        CType(Me.nudSpeechSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
