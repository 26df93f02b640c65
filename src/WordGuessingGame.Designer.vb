<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WordGuessingGame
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WordGuessingGame))
        Me.Button0 = New System.Windows.Forms.Button()
        Me.btA = New System.Windows.Forms.Button()
        Me.btB = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.btE = New System.Windows.Forms.Button()
        Me.btD = New System.Windows.Forms.Button()
        Me.btF = New System.Windows.Forms.Button()
        Me.btG = New System.Windows.Forms.Button()
        Me.btH = New System.Windows.Forms.Button()
        Me.btI = New System.Windows.Forms.Button()
        Me.btJ = New System.Windows.Forms.Button()
        Me.btK = New System.Windows.Forms.Button()
        Me.btL = New System.Windows.Forms.Button()
        Me.btM = New System.Windows.Forms.Button()
        Me.btN = New System.Windows.Forms.Button()
        Me.btO = New System.Windows.Forms.Button()
        Me.btP = New System.Windows.Forms.Button()
        Me.btQ = New System.Windows.Forms.Button()
        Me.btR = New System.Windows.Forms.Button()
        Me.btS = New System.Windows.Forms.Button()
        Me.btT = New System.Windows.Forms.Button()
        Me.btU = New System.Windows.Forms.Button()
        Me.btV = New System.Windows.Forms.Button()
        Me.btW = New System.Windows.Forms.Button()
        Me.btX = New System.Windows.Forms.Button()
        Me.btY = New System.Windows.Forms.Button()
        Me.btZ = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.InFoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyBoard1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyBoard2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox0 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InFoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button0
        '
        Me.Button0.Location = New System.Drawing.Point(269, 295)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(70, 23)
        Me.Button0.TabIndex = 0
        Me.Button0.Text = "New Game"
        Me.Button0.UseVisualStyleBackColor = True
        '
        'btA
        '
        Me.btA.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btA.Location = New System.Drawing.Point(140, 163)
        Me.btA.Name = "btA"
        Me.btA.Size = New System.Drawing.Size(33, 32)
        Me.btA.TabIndex = 1
        Me.btA.Text = "A"
        Me.btA.UseVisualStyleBackColor = True
        '
        'btB
        '
        Me.btB.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btB.Location = New System.Drawing.Point(322, 201)
        Me.btB.Name = "btB"
        Me.btB.Size = New System.Drawing.Size(33, 32)
        Me.btB.TabIndex = 2
        Me.btB.Text = "B"
        Me.btB.UseVisualStyleBackColor = True
        '
        'btC
        '
        Me.btC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(242, 201)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(33, 32)
        Me.btC.TabIndex = 3
        Me.btC.Text = "C"
        Me.btC.UseVisualStyleBackColor = True
        '
        'btE
        '
        Me.btE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btE.Location = New System.Drawing.Point(193, 125)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(33, 32)
        Me.btE.TabIndex = 4
        Me.btE.Text = "E"
        Me.btE.UseVisualStyleBackColor = True
        '
        'btD
        '
        Me.btD.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btD.Location = New System.Drawing.Point(220, 163)
        Me.btD.Name = "btD"
        Me.btD.Size = New System.Drawing.Size(33, 32)
        Me.btD.TabIndex = 5
        Me.btD.Text = "D"
        Me.btD.UseVisualStyleBackColor = True
        '
        'btF
        '
        Me.btF.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF.Location = New System.Drawing.Point(260, 163)
        Me.btF.Name = "btF"
        Me.btF.Size = New System.Drawing.Size(33, 32)
        Me.btF.TabIndex = 6
        Me.btF.Text = "F"
        Me.btF.UseVisualStyleBackColor = True
        '
        'btG
        '
        Me.btG.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btG.Location = New System.Drawing.Point(300, 163)
        Me.btG.Name = "btG"
        Me.btG.Size = New System.Drawing.Size(33, 32)
        Me.btG.TabIndex = 7
        Me.btG.Text = "G"
        Me.btG.UseVisualStyleBackColor = True
        '
        'btH
        '
        Me.btH.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btH.Location = New System.Drawing.Point(340, 163)
        Me.btH.Name = "btH"
        Me.btH.Size = New System.Drawing.Size(33, 32)
        Me.btH.TabIndex = 8
        Me.btH.Text = "H"
        Me.btH.UseVisualStyleBackColor = True
        '
        'btI
        '
        Me.btI.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btI.Location = New System.Drawing.Point(393, 125)
        Me.btI.Name = "btI"
        Me.btI.Size = New System.Drawing.Size(33, 32)
        Me.btI.TabIndex = 9
        Me.btI.Text = "I"
        Me.btI.UseVisualStyleBackColor = True
        '
        'btJ
        '
        Me.btJ.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btJ.Location = New System.Drawing.Point(380, 163)
        Me.btJ.Name = "btJ"
        Me.btJ.Size = New System.Drawing.Size(33, 32)
        Me.btJ.TabIndex = 10
        Me.btJ.Text = "J"
        Me.btJ.UseVisualStyleBackColor = True
        '
        'btK
        '
        Me.btK.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btK.Location = New System.Drawing.Point(420, 163)
        Me.btK.Name = "btK"
        Me.btK.Size = New System.Drawing.Size(33, 32)
        Me.btK.TabIndex = 11
        Me.btK.Text = "K"
        Me.btK.UseVisualStyleBackColor = True
        '
        'btL
        '
        Me.btL.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btL.Location = New System.Drawing.Point(460, 163)
        Me.btL.Name = "btL"
        Me.btL.Size = New System.Drawing.Size(33, 32)
        Me.btL.TabIndex = 12
        Me.btL.Text = "L"
        Me.btL.UseVisualStyleBackColor = True
        '
        'btM
        '
        Me.btM.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM.Location = New System.Drawing.Point(402, 201)
        Me.btM.Name = "btM"
        Me.btM.Size = New System.Drawing.Size(33, 32)
        Me.btM.TabIndex = 13
        Me.btM.Text = "M"
        Me.btM.UseVisualStyleBackColor = True
        '
        'btN
        '
        Me.btN.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btN.Location = New System.Drawing.Point(362, 201)
        Me.btN.Name = "btN"
        Me.btN.Size = New System.Drawing.Size(33, 32)
        Me.btN.TabIndex = 14
        Me.btN.Text = "N"
        Me.btN.UseVisualStyleBackColor = True
        '
        'btO
        '
        Me.btO.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btO.Location = New System.Drawing.Point(433, 125)
        Me.btO.Name = "btO"
        Me.btO.Size = New System.Drawing.Size(33, 32)
        Me.btO.TabIndex = 15
        Me.btO.Text = "O"
        Me.btO.UseVisualStyleBackColor = True
        '
        'btP
        '
        Me.btP.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btP.Location = New System.Drawing.Point(473, 125)
        Me.btP.Name = "btP"
        Me.btP.Size = New System.Drawing.Size(33, 32)
        Me.btP.TabIndex = 16
        Me.btP.Text = "P"
        Me.btP.UseVisualStyleBackColor = True
        '
        'btQ
        '
        Me.btQ.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btQ.Location = New System.Drawing.Point(114, 125)
        Me.btQ.Name = "btQ"
        Me.btQ.Size = New System.Drawing.Size(33, 32)
        Me.btQ.TabIndex = 17
        Me.btQ.Text = "Q"
        Me.btQ.UseVisualStyleBackColor = True
        '
        'btR
        '
        Me.btR.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btR.Location = New System.Drawing.Point(233, 125)
        Me.btR.Name = "btR"
        Me.btR.Size = New System.Drawing.Size(33, 32)
        Me.btR.TabIndex = 18
        Me.btR.Text = "R"
        Me.btR.UseVisualStyleBackColor = True
        '
        'btS
        '
        Me.btS.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btS.Location = New System.Drawing.Point(180, 163)
        Me.btS.Name = "btS"
        Me.btS.Size = New System.Drawing.Size(33, 32)
        Me.btS.TabIndex = 19
        Me.btS.Text = "S"
        Me.btS.UseVisualStyleBackColor = True
        '
        'btT
        '
        Me.btT.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btT.Location = New System.Drawing.Point(273, 125)
        Me.btT.Name = "btT"
        Me.btT.Size = New System.Drawing.Size(33, 32)
        Me.btT.TabIndex = 20
        Me.btT.Text = "T"
        Me.btT.UseVisualStyleBackColor = True
        '
        'btU
        '
        Me.btU.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btU.Location = New System.Drawing.Point(353, 125)
        Me.btU.Name = "btU"
        Me.btU.Size = New System.Drawing.Size(33, 32)
        Me.btU.TabIndex = 21
        Me.btU.Text = "U"
        Me.btU.UseVisualStyleBackColor = True
        '
        'btV
        '
        Me.btV.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btV.Location = New System.Drawing.Point(282, 201)
        Me.btV.Name = "btV"
        Me.btV.Size = New System.Drawing.Size(33, 32)
        Me.btV.TabIndex = 22
        Me.btV.Text = "V"
        Me.btV.UseVisualStyleBackColor = True
        '
        'btW
        '
        Me.btW.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btW.Location = New System.Drawing.Point(153, 125)
        Me.btW.Name = "btW"
        Me.btW.Size = New System.Drawing.Size(33, 32)
        Me.btW.TabIndex = 23
        Me.btW.Text = "W"
        Me.btW.UseVisualStyleBackColor = True
        '
        'btX
        '
        Me.btX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btX.Location = New System.Drawing.Point(202, 201)
        Me.btX.Name = "btX"
        Me.btX.Size = New System.Drawing.Size(33, 32)
        Me.btX.TabIndex = 24
        Me.btX.Text = "X"
        Me.btX.UseVisualStyleBackColor = True
        '
        'btY
        '
        Me.btY.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btY.Location = New System.Drawing.Point(313, 125)
        Me.btY.Name = "btY"
        Me.btY.Size = New System.Drawing.Size(33, 32)
        Me.btY.TabIndex = 25
        Me.btY.Text = "Y"
        Me.btY.UseVisualStyleBackColor = True
        '
        'btZ
        '
        Me.btZ.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btZ.Location = New System.Drawing.Point(162, 201)
        Me.btZ.Name = "btZ"
        Me.btZ.Size = New System.Drawing.Size(33, 32)
        Me.btZ.TabIndex = 26
        Me.btZ.Text = "Z"
        Me.btZ.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(88, 77)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(32, 32)
        Me.TextBox1.TabIndex = 27
        Me.TextBox1.Text = "-"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(120, 77)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(32, 32)
        Me.TextBox2.TabIndex = 28
        Me.TextBox2.Text = "-"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(152, 77)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(32, 32)
        Me.TextBox3.TabIndex = 29
        Me.TextBox3.Text = "-"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(183, 77)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(32, 32)
        Me.TextBox4.TabIndex = 30
        Me.TextBox4.Text = "-"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(214, 77)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(32, 32)
        Me.TextBox5.TabIndex = 31
        Me.TextBox5.Text = "-"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(241, 77)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(32, 32)
        Me.TextBox6.TabIndex = 32
        Me.TextBox6.Text = "-"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(269, 77)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(32, 32)
        Me.TextBox7.TabIndex = 33
        Me.TextBox7.Text = "-"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(294, 77)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(32, 32)
        Me.TextBox8.TabIndex = 34
        Me.TextBox8.Text = "-"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(323, 77)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(32, 32)
        Me.TextBox9.TabIndex = 35
        Me.TextBox9.Text = "-"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(355, 77)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(32, 32)
        Me.TextBox10.TabIndex = 36
        Me.TextBox10.Text = "-"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(382, 77)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(32, 32)
        Me.TextBox11.TabIndex = 41
        Me.TextBox11.Text = "-"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(410, 77)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(32, 32)
        Me.TextBox12.TabIndex = 40
        Me.TextBox12.Text = "-"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(438, 77)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(32, 32)
        Me.TextBox13.TabIndex = 39
        Me.TextBox13.Text = "-"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(466, 77)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(32, 32)
        Me.TextBox14.TabIndex = 38
        Me.TextBox14.Text = "-"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(490, 77)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(32, 32)
        Me.TextBox15.TabIndex = 37
        Me.TextBox15.Text = "-"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InFoToolStripMenuItem, Me.KeyBoardToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(653, 24)
        Me.MenuStrip1.TabIndex = 42
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'InFoToolStripMenuItem
        '
        Me.InFoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InFoToolStripMenuItem1})
        Me.InFoToolStripMenuItem.Name = "InFoToolStripMenuItem"
        Me.InFoToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.InFoToolStripMenuItem.Text = "InFo"
        '
        'KeyBoardToolStripMenuItem
        '
        Me.KeyBoardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeyBoard1ToolStripMenuItem, Me.KeyBoard2ToolStripMenuItem})
        Me.KeyBoardToolStripMenuItem.Name = "KeyBoardToolStripMenuItem"
        Me.KeyBoardToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.KeyBoardToolStripMenuItem.Text = "KeyBoard"
        '
        'KeyBoard1ToolStripMenuItem
        '
        Me.KeyBoard1ToolStripMenuItem.Name = "KeyBoard1ToolStripMenuItem"
        Me.KeyBoard1ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.KeyBoard1ToolStripMenuItem.Text = "KeyBoard (1)"
        '
        'KeyBoard2ToolStripMenuItem
        '
        Me.KeyBoard2ToolStripMenuItem.Name = "KeyBoard2ToolStripMenuItem"
        Me.KeyBoard2ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.KeyBoard2ToolStripMenuItem.Text = "KeyBoard (2)"
        '
        'TextBox0
        '
        Me.TextBox0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox0.Location = New System.Drawing.Point(193, 39)
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.ReadOnly = True
        Me.TextBox0.Size = New System.Drawing.Size(245, 32)
        Me.TextBox0.TabIndex = 43
        Me.TextBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox0.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 241)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 14)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 270)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 14)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(239, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 14)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 201)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 14)
        Me.Label4.TabIndex = 47
        '
        'InFoToolStripMenuItem1
        '
        Me.InFoToolStripMenuItem1.Name = "InFoToolStripMenuItem1"
        Me.InFoToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.InFoToolStripMenuItem1.Text = "InFo"
        '
        'WordGuessingGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 336)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox0)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btZ)
        Me.Controls.Add(Me.btY)
        Me.Controls.Add(Me.btX)
        Me.Controls.Add(Me.btW)
        Me.Controls.Add(Me.btV)
        Me.Controls.Add(Me.btU)
        Me.Controls.Add(Me.btT)
        Me.Controls.Add(Me.btS)
        Me.Controls.Add(Me.btR)
        Me.Controls.Add(Me.btQ)
        Me.Controls.Add(Me.btP)
        Me.Controls.Add(Me.btO)
        Me.Controls.Add(Me.btN)
        Me.Controls.Add(Me.btM)
        Me.Controls.Add(Me.btL)
        Me.Controls.Add(Me.btK)
        Me.Controls.Add(Me.btJ)
        Me.Controls.Add(Me.btI)
        Me.Controls.Add(Me.btH)
        Me.Controls.Add(Me.btG)
        Me.Controls.Add(Me.btF)
        Me.Controls.Add(Me.btD)
        Me.Controls.Add(Me.btE)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.btB)
        Me.Controls.Add(Me.btA)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "WordGuessingGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Word Guessing Game"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents btA As System.Windows.Forms.Button
    Friend WithEvents btB As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents btE As System.Windows.Forms.Button
    Friend WithEvents btD As System.Windows.Forms.Button
    Friend WithEvents btF As System.Windows.Forms.Button
    Friend WithEvents btG As System.Windows.Forms.Button
    Friend WithEvents btH As System.Windows.Forms.Button
    Friend WithEvents btI As System.Windows.Forms.Button
    Friend WithEvents btJ As System.Windows.Forms.Button
    Friend WithEvents btK As System.Windows.Forms.Button
    Friend WithEvents btL As System.Windows.Forms.Button
    Friend WithEvents btM As System.Windows.Forms.Button
    Friend WithEvents btN As System.Windows.Forms.Button
    Friend WithEvents btO As System.Windows.Forms.Button
    Friend WithEvents btP As System.Windows.Forms.Button
    Friend WithEvents btQ As System.Windows.Forms.Button
    Friend WithEvents btR As System.Windows.Forms.Button
    Friend WithEvents btS As System.Windows.Forms.Button
    Friend WithEvents btT As System.Windows.Forms.Button
    Friend WithEvents btU As System.Windows.Forms.Button
    Friend WithEvents btV As System.Windows.Forms.Button
    Friend WithEvents btW As System.Windows.Forms.Button
    Friend WithEvents btX As System.Windows.Forms.Button
    Friend WithEvents btY As System.Windows.Forms.Button
    Friend WithEvents btZ As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents InFoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyBoard1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyBoard2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InFoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
