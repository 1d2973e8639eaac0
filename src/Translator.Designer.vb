<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Translator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Translator))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Choose = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Letter_group = New System.Windows.Forms.GroupBox()
        Me.btnE2 = New System.Windows.Forms.PictureBox()
        Me.btnE1 = New System.Windows.Forms.PictureBox()
        Me.btnZ = New System.Windows.Forms.PictureBox()
        Me.btnY = New System.Windows.Forms.PictureBox()
        Me.btnX = New System.Windows.Forms.PictureBox()
        Me.btnW = New System.Windows.Forms.PictureBox()
        Me.btnV = New System.Windows.Forms.PictureBox()
        Me.btnU = New System.Windows.Forms.PictureBox()
        Me.btnT = New System.Windows.Forms.PictureBox()
        Me.btnS = New System.Windows.Forms.PictureBox()
        Me.btnR = New System.Windows.Forms.PictureBox()
        Me.btnQ = New System.Windows.Forms.PictureBox()
        Me.btnP = New System.Windows.Forms.PictureBox()
        Me.btnO = New System.Windows.Forms.PictureBox()
        Me.btnN = New System.Windows.Forms.PictureBox()
        Me.btnM = New System.Windows.Forms.PictureBox()
        Me.btnL = New System.Windows.Forms.PictureBox()
        Me.btnK = New System.Windows.Forms.PictureBox()
        Me.btnJ = New System.Windows.Forms.PictureBox()
        Me.btnI = New System.Windows.Forms.PictureBox()
        Me.btnH = New System.Windows.Forms.PictureBox()
        Me.btnG = New System.Windows.Forms.PictureBox()
        Me.btnF = New System.Windows.Forms.PictureBox()
        Me.btnE = New System.Windows.Forms.PictureBox()
        Me.btnD = New System.Windows.Forms.PictureBox()
        Me.btnC = New System.Windows.Forms.PictureBox()
        Me.btnB = New System.Windows.Forms.PictureBox()
        Me.btnA = New System.Windows.Forms.PictureBox()
        Me.Number_group = New System.Windows.Forms.GroupBox()
        Me.btn0 = New System.Windows.Forms.PictureBox()
        Me.btn9 = New System.Windows.Forms.PictureBox()
        Me.btn8 = New System.Windows.Forms.PictureBox()
        Me.btn7 = New System.Windows.Forms.PictureBox()
        Me.btn6 = New System.Windows.Forms.PictureBox()
        Me.btn5 = New System.Windows.Forms.PictureBox()
        Me.btn4 = New System.Windows.Forms.PictureBox()
        Me.btn3 = New System.Windows.Forms.PictureBox()
        Me.btn2 = New System.Windows.Forms.PictureBox()
        Me.btn1 = New System.Windows.Forms.PictureBox()
        Me.Instructions = New System.Windows.Forms.Label()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.lblShow = New System.Windows.Forms.Label()
        Me.Space = New System.Windows.Forms.Button()
        Me.credits = New System.Windows.Forms.Label()
        Me.About = New System.Windows.Forms.Button()
        Me.backspace = New System.Windows.Forms.Button()
        Me.secret = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Letter_group.SuspendLayout()
        CType(Me.btnE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Number_group.SuspendLayout()
        CType(Me.btn0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.secret, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.sacrifice
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(720, 518)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Choose
        '
        Me.Choose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Choose.Font = New System.Drawing.Font("Baskerville Old Face", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choose.FormattingEnabled = True
        Me.Choose.Items.AddRange(New Object() {"Select a language", "Brawish", "Xezegonish"})
        Me.Choose.Location = New System.Drawing.Point(28, 90)
        Me.Choose.Name = "Choose"
        Me.Choose.Size = New System.Drawing.Size(248, 32)
        Me.Choose.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Baskerville Old Face", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(24, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Language:"
        '
        'Letter_group
        '
        Me.Letter_group.BackColor = System.Drawing.Color.Transparent
        Me.Letter_group.Controls.Add(Me.btnE2)
        Me.Letter_group.Controls.Add(Me.btnE1)
        Me.Letter_group.Controls.Add(Me.btnZ)
        Me.Letter_group.Controls.Add(Me.btnY)
        Me.Letter_group.Controls.Add(Me.btnX)
        Me.Letter_group.Controls.Add(Me.btnW)
        Me.Letter_group.Controls.Add(Me.btnV)
        Me.Letter_group.Controls.Add(Me.btnU)
        Me.Letter_group.Controls.Add(Me.btnT)
        Me.Letter_group.Controls.Add(Me.btnS)
        Me.Letter_group.Controls.Add(Me.btnR)
        Me.Letter_group.Controls.Add(Me.btnQ)
        Me.Letter_group.Controls.Add(Me.btnP)
        Me.Letter_group.Controls.Add(Me.btnO)
        Me.Letter_group.Controls.Add(Me.btnN)
        Me.Letter_group.Controls.Add(Me.btnM)
        Me.Letter_group.Controls.Add(Me.btnL)
        Me.Letter_group.Controls.Add(Me.btnK)
        Me.Letter_group.Controls.Add(Me.btnJ)
        Me.Letter_group.Controls.Add(Me.btnI)
        Me.Letter_group.Controls.Add(Me.btnH)
        Me.Letter_group.Controls.Add(Me.btnG)
        Me.Letter_group.Controls.Add(Me.btnF)
        Me.Letter_group.Controls.Add(Me.btnE)
        Me.Letter_group.Controls.Add(Me.btnD)
        Me.Letter_group.Controls.Add(Me.btnC)
        Me.Letter_group.Controls.Add(Me.btnB)
        Me.Letter_group.Controls.Add(Me.btnA)
        Me.Letter_group.Font = New System.Drawing.Font("Baskerville Old Face", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letter_group.ForeColor = System.Drawing.Color.White
        Me.Letter_group.Location = New System.Drawing.Point(12, 142)
        Me.Letter_group.Name = "Letter_group"
        Me.Letter_group.Size = New System.Drawing.Size(406, 190)
        Me.Letter_group.TabIndex = 3
        Me.Letter_group.TabStop = False
        Me.Letter_group.Text = "Letters"
        '
        'btnE2
        '
        Me.btnE2.Location = New System.Drawing.Point(357, 103)
        Me.btnE2.Name = "btnE2"
        Me.btnE2.Size = New System.Drawing.Size(42, 38)
        Me.btnE2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnE2.TabIndex = 27
        Me.btnE2.TabStop = False
        '
        'btnE1
        '
        Me.btnE1.Location = New System.Drawing.Point(357, 61)
        Me.btnE1.Name = "btnE1"
        Me.btnE1.Size = New System.Drawing.Size(42, 38)
        Me.btnE1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnE1.TabIndex = 26
        Me.btnE1.TabStop = False
        '
        'btnZ
        '
        Me.btnZ.Location = New System.Drawing.Point(212, 146)
        Me.btnZ.Name = "btnZ"
        Me.btnZ.Size = New System.Drawing.Size(42, 38)
        Me.btnZ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnZ.TabIndex = 25
        Me.btnZ.TabStop = False
        '
        'btnY
        '
        Me.btnY.Location = New System.Drawing.Point(164, 146)
        Me.btnY.Name = "btnY"
        Me.btnY.Size = New System.Drawing.Size(42, 38)
        Me.btnY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnY.TabIndex = 24
        Me.btnY.TabStop = False
        '
        'btnX
        '
        Me.btnX.Location = New System.Drawing.Point(115, 146)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(42, 38)
        Me.btnX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnX.TabIndex = 23
        Me.btnX.TabStop = False
        '
        'btnW
        '
        Me.btnW.Location = New System.Drawing.Point(65, 146)
        Me.btnW.Name = "btnW"
        Me.btnW.Size = New System.Drawing.Size(42, 38)
        Me.btnW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnW.TabIndex = 22
        Me.btnW.TabStop = False
        '
        'btnV
        '
        Me.btnV.Location = New System.Drawing.Point(16, 146)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(42, 38)
        Me.btnV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnV.TabIndex = 21
        Me.btnV.TabStop = False
        '
        'btnU
        '
        Me.btnU.Location = New System.Drawing.Point(309, 103)
        Me.btnU.Name = "btnU"
        Me.btnU.Size = New System.Drawing.Size(42, 38)
        Me.btnU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnU.TabIndex = 20
        Me.btnU.TabStop = False
        '
        'btnT
        '
        Me.btnT.Location = New System.Drawing.Point(261, 103)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(42, 38)
        Me.btnT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnT.TabIndex = 19
        Me.btnT.TabStop = False
        '
        'btnS
        '
        Me.btnS.Location = New System.Drawing.Point(212, 103)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(42, 38)
        Me.btnS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnS.TabIndex = 18
        Me.btnS.TabStop = False
        '
        'btnR
        '
        Me.btnR.Location = New System.Drawing.Point(164, 103)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(42, 38)
        Me.btnR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnR.TabIndex = 17
        Me.btnR.TabStop = False
        '
        'btnQ
        '
        Me.btnQ.Location = New System.Drawing.Point(115, 103)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(42, 38)
        Me.btnQ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnQ.TabIndex = 16
        Me.btnQ.TabStop = False
        '
        'btnP
        '
        Me.btnP.Location = New System.Drawing.Point(65, 103)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(42, 38)
        Me.btnP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnP.TabIndex = 15
        Me.btnP.TabStop = False
        '
        'btnO
        '
        Me.btnO.Location = New System.Drawing.Point(16, 103)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(42, 38)
        Me.btnO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnO.TabIndex = 14
        Me.btnO.TabStop = False
        '
        'btnN
        '
        Me.btnN.Location = New System.Drawing.Point(309, 61)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(42, 38)
        Me.btnN.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnN.TabIndex = 13
        Me.btnN.TabStop = False
        '
        'btnM
        '
        Me.btnM.Location = New System.Drawing.Point(261, 61)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(42, 38)
        Me.btnM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnM.TabIndex = 12
        Me.btnM.TabStop = False
        '
        'btnL
        '
        Me.btnL.Location = New System.Drawing.Point(212, 61)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(42, 38)
        Me.btnL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnL.TabIndex = 11
        Me.btnL.TabStop = False
        '
        'btnK
        '
        Me.btnK.Location = New System.Drawing.Point(164, 61)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(42, 38)
        Me.btnK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnK.TabIndex = 10
        Me.btnK.TabStop = False
        '
        'btnJ
        '
        Me.btnJ.Location = New System.Drawing.Point(115, 61)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(42, 38)
        Me.btnJ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnJ.TabIndex = 9
        Me.btnJ.TabStop = False
        '
        'btnI
        '
        Me.btnI.Location = New System.Drawing.Point(65, 61)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(42, 38)
        Me.btnI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnI.TabIndex = 8
        Me.btnI.TabStop = False
        '
        'btnH
        '
        Me.btnH.Location = New System.Drawing.Point(16, 61)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(42, 38)
        Me.btnH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnH.TabIndex = 7
        Me.btnH.TabStop = False
        '
        'btnG
        '
        Me.btnG.Location = New System.Drawing.Point(309, 19)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(42, 38)
        Me.btnG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnG.TabIndex = 6
        Me.btnG.TabStop = False
        '
        'btnF
        '
        Me.btnF.Location = New System.Drawing.Point(261, 19)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(42, 38)
        Me.btnF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnF.TabIndex = 5
        Me.btnF.TabStop = False
        '
        'btnE
        '
        Me.btnE.Location = New System.Drawing.Point(212, 19)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(42, 38)
        Me.btnE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnE.TabIndex = 4
        Me.btnE.TabStop = False
        '
        'btnD
        '
        Me.btnD.Location = New System.Drawing.Point(164, 19)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(42, 38)
        Me.btnD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnD.TabIndex = 3
        Me.btnD.TabStop = False
        '
        'btnC
        '
        Me.btnC.Location = New System.Drawing.Point(115, 19)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(42, 38)
        Me.btnC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnC.TabIndex = 2
        Me.btnC.TabStop = False
        '
        'btnB
        '
        Me.btnB.Location = New System.Drawing.Point(65, 19)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(42, 38)
        Me.btnB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnB.TabIndex = 1
        Me.btnB.TabStop = False
        '
        'btnA
        '
        Me.btnA.Location = New System.Drawing.Point(16, 19)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(42, 38)
        Me.btnA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnA.TabIndex = 0
        Me.btnA.TabStop = False
        '
        'Number_group
        '
        Me.Number_group.BackColor = System.Drawing.Color.Transparent
        Me.Number_group.Controls.Add(Me.btn0)
        Me.Number_group.Controls.Add(Me.btn9)
        Me.Number_group.Controls.Add(Me.btn8)
        Me.Number_group.Controls.Add(Me.btn7)
        Me.Number_group.Controls.Add(Me.btn6)
        Me.Number_group.Controls.Add(Me.btn5)
        Me.Number_group.Controls.Add(Me.btn4)
        Me.Number_group.Controls.Add(Me.btn3)
        Me.Number_group.Controls.Add(Me.btn2)
        Me.Number_group.Controls.Add(Me.btn1)
        Me.Number_group.Font = New System.Drawing.Font("Baskerville Old Face", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number_group.ForeColor = System.Drawing.Color.White
        Me.Number_group.Location = New System.Drawing.Point(12, 360)
        Me.Number_group.Name = "Number_group"
        Me.Number_group.Size = New System.Drawing.Size(246, 146)
        Me.Number_group.TabIndex = 4
        Me.Number_group.TabStop = False
        Me.Number_group.Text = "Numbers"
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(193, 56)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(42, 38)
        Me.btn0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn0.TabIndex = 26
        Me.btn0.TabStop = False
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(139, 98)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(42, 38)
        Me.btn9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn9.TabIndex = 25
        Me.btn9.TabStop = False
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(83, 98)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(42, 38)
        Me.btn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn8.TabIndex = 24
        Me.btn8.TabStop = False
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(27, 98)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(42, 38)
        Me.btn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn7.TabIndex = 23
        Me.btn7.TabStop = False
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(139, 56)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(42, 38)
        Me.btn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn6.TabIndex = 22
        Me.btn6.TabStop = False
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(83, 56)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(42, 38)
        Me.btn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn5.TabIndex = 21
        Me.btn5.TabStop = False
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(27, 56)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(42, 38)
        Me.btn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn4.TabIndex = 20
        Me.btn4.TabStop = False
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(139, 14)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(42, 38)
        Me.btn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn3.TabIndex = 19
        Me.btn3.TabStop = False
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(83, 14)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(42, 38)
        Me.btn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn2.TabIndex = 18
        Me.btn2.TabStop = False
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(27, 14)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(42, 38)
        Me.btn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn1.TabIndex = 17
        Me.btn1.TabStop = False
        '
        'Instructions
        '
        Me.Instructions.BackColor = System.Drawing.Color.Transparent
        Me.Instructions.Dock = System.Windows.Forms.DockStyle.Top
        Me.Instructions.Font = New System.Drawing.Font("Baskerville Old Face", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instructions.ForeColor = System.Drawing.Color.White
        Me.Instructions.Location = New System.Drawing.Point(0, 0)
        Me.Instructions.Name = "Instructions"
        Me.Instructions.Size = New System.Drawing.Size(720, 65)
        Me.Instructions.TabIndex = 5
        Me.Instructions.Text = resources.GetString("Instructions.Text")
        '
        'BtnClear
        '
        Me.BtnClear.Font = New System.Drawing.Font("Baskerville Old Face", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Location = New System.Drawing.Point(282, 427)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(121, 27)
        Me.BtnClear.TabIndex = 7
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'lblShow
        '
        Me.lblShow.BackColor = System.Drawing.Color.White
        Me.lblShow.Font = New System.Drawing.Font("Baskerville Old Face", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShow.ForeColor = System.Drawing.Color.Black
        Me.lblShow.Location = New System.Drawing.Point(424, 142)
        Me.lblShow.Name = "lblShow"
        Me.lblShow.Size = New System.Drawing.Size(284, 364)
        Me.lblShow.TabIndex = 8
        Me.lblShow.Text = "Translation will appear here."
        '
        'Space
        '
        Me.Space.Font = New System.Drawing.Font("Baskerville Old Face", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Space.Location = New System.Drawing.Point(282, 361)
        Me.Space.Name = "Space"
        Me.Space.Size = New System.Drawing.Size(121, 27)
        Me.Space.TabIndex = 9
        Me.Space.Text = "Space"
        Me.Space.UseVisualStyleBackColor = True
        '
        'credits
        '
        Me.credits.AutoSize = True
        Me.credits.BackColor = System.Drawing.Color.Transparent
        Me.credits.Font = New System.Drawing.Font("Baskerville Old Face", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.credits.ForeColor = System.Drawing.Color.White
        Me.credits.Location = New System.Drawing.Point(508, 65)
        Me.credits.Name = "credits"
        Me.credits.Size = New System.Drawing.Size(200, 72)
        Me.credits.TabIndex = 10
        Me.credits.Text = "Illustration © InkRaven" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Brawish © InkRaven" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Xezegonish © InkRaven" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prog" &
    "ram © Sam"
        Me.credits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'About
        '
        Me.About.Font = New System.Drawing.Font("Baskerville Old Face", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.About.Location = New System.Drawing.Point(282, 479)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(121, 27)
        Me.About.TabIndex = 11
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'backspace
        '
        Me.backspace.Font = New System.Drawing.Font("Baskerville Old Face", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspace.Location = New System.Drawing.Point(282, 394)
        Me.backspace.Name = "backspace"
        Me.backspace.Size = New System.Drawing.Size(121, 27)
        Me.backspace.TabIndex = 12
        Me.backspace.Text = "Backspace"
        Me.backspace.UseVisualStyleBackColor = True
        '
        'secret
        '
        Me.secret.BackColor = System.Drawing.Color.Transparent
        Me.secret.Location = New System.Drawing.Point(239, 332)
        Me.secret.Name = "secret"
        Me.secret.Size = New System.Drawing.Size(37, 32)
        Me.secret.TabIndex = 13
        Me.secret.TabStop = False
        '
        'Translator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.sacrifice
        Me.ClientSize = New System.Drawing.Size(720, 518)
        Me.Controls.Add(Me.secret)
        Me.Controls.Add(Me.backspace)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.credits)
        Me.Controls.Add(Me.Space)
        Me.Controls.Add(Me.lblShow)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.Instructions)
        Me.Controls.Add(Me.Number_group)
        Me.Controls.Add(Me.Letter_group)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Choose)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximizeBox = False
        Me.Name = "Translator"
        Me.Text = "InkRaven Translatorinator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Letter_group.ResumeLayout(False)
        CType(Me.btnE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Number_group.ResumeLayout(False)
        CType(Me.btn0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secret, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Choose As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Letter_group As GroupBox
    Friend WithEvents Number_group As GroupBox
    Friend WithEvents Instructions As Label
    Friend WithEvents BtnClear As Button
    Friend WithEvents lblShow As Label
    Friend WithEvents btnA As PictureBox
    Friend WithEvents btnD As PictureBox
    Friend WithEvents btnC As PictureBox
    Friend WithEvents btnB As PictureBox
    Friend WithEvents btnE2 As PictureBox
    Friend WithEvents btnE1 As PictureBox
    Friend WithEvents btnZ As PictureBox
    Friend WithEvents btnY As PictureBox
    Friend WithEvents btnX As PictureBox
    Friend WithEvents btnW As PictureBox
    Friend WithEvents btnV As PictureBox
    Friend WithEvents btnU As PictureBox
    Friend WithEvents btnT As PictureBox
    Friend WithEvents btnS As PictureBox
    Friend WithEvents btnR As PictureBox
    Friend WithEvents btnQ As PictureBox
    Friend WithEvents btnP As PictureBox
    Friend WithEvents btnO As PictureBox
    Friend WithEvents btnN As PictureBox
    Friend WithEvents btnM As PictureBox
    Friend WithEvents btnL As PictureBox
    Friend WithEvents btnK As PictureBox
    Friend WithEvents btnJ As PictureBox
    Friend WithEvents btnI As PictureBox
    Friend WithEvents btnH As PictureBox
    Friend WithEvents btnG As PictureBox
    Friend WithEvents btnF As PictureBox
    Friend WithEvents btnE As PictureBox
    Friend WithEvents btn0 As PictureBox
    Friend WithEvents btn9 As PictureBox
    Friend WithEvents btn8 As PictureBox
    Friend WithEvents btn7 As PictureBox
    Friend WithEvents btn6 As PictureBox
    Friend WithEvents btn5 As PictureBox
    Friend WithEvents btn4 As PictureBox
    Friend WithEvents btn3 As PictureBox
    Friend WithEvents btn2 As PictureBox
    Friend WithEvents btn1 As PictureBox
    Friend WithEvents Space As Button
    Friend WithEvents credits As Label
    Friend WithEvents About As Button
    Friend WithEvents backspace As Button
    Friend WithEvents secret As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
End Class
