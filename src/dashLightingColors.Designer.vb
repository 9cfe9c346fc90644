<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dashLightingColors
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.lcPanelTextFat3 = New System.Windows.Forms.Label()
        Me.hRed = New System.Windows.Forms.Panel()
        Me.hBlack = New System.Windows.Forms.Panel()
        Me.hGreen = New System.Windows.Forms.Panel()
        Me.hBlue = New System.Windows.Forms.Panel()
        Me.hWhite = New System.Windows.Forms.Panel()
        Me.lcPanelTextFat2 = New System.Windows.Forms.Label()
        Me.lcPanelTextFat1 = New System.Windows.Forms.Label()
        Me.lcPaneltext1 = New System.Windows.Forms.Label()
        Me.vRed = New System.Windows.Forms.Panel()
        Me.vBlack = New System.Windows.Forms.Panel()
        Me.vGreen = New System.Windows.Forms.Panel()
        Me.vBlue = New System.Windows.Forms.Panel()
        Me.vWhite = New System.Windows.Forms.Panel()
        Me.lcPanelHeader3 = New System.Windows.Forms.Label()
        Me.lcPaneltext2 = New System.Windows.Forms.Label()
        Me.lcPanelHeader2 = New System.Windows.Forms.Label()
        Me.lcPaneltext3 = New System.Windows.Forms.Label()
        Me.lcPanelHeader1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lcHeader1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lcMatrixTextFat10 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat5 = New System.Windows.Forms.Label()
        Me.lcMatrixText24 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat9 = New System.Windows.Forms.Label()
        Me.lcMatrixText23 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat1 = New System.Windows.Forms.Label()
        Me.lcMatrixText22 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat8 = New System.Windows.Forms.Label()
        Me.lcMatrixText21 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat4 = New System.Windows.Forms.Label()
        Me.lcMatrixText25 = New System.Windows.Forms.Label()
        Me.lcMatrixText20 = New System.Windows.Forms.Label()
        Me.lcMatrixText15 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat7 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat2 = New System.Windows.Forms.Label()
        Me.lcMatrixText14 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat6 = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat3 = New System.Windows.Forms.Label()
        Me.lcMatrixText18 = New System.Windows.Forms.Label()
        Me.lcMatrixText10 = New System.Windows.Forms.Label()
        Me.lcMatrixText2 = New System.Windows.Forms.Label()
        Me.lcMatrixText17 = New System.Windows.Forms.Label()
        Me.lcMatrixText7 = New System.Windows.Forms.Label()
        Me.lcMatrixText12 = New System.Windows.Forms.Label()
        Me.lcMatrixText6 = New System.Windows.Forms.Label()
        Me.lcMatrixText1 = New System.Windows.Forms.Label()
        Me.lcMatrixText16 = New System.Windows.Forms.Label()
        Me.lcMatrixText3 = New System.Windows.Forms.Label()
        Me.lcMatrixText11 = New System.Windows.Forms.Label()
        Me.lcMatrixText4 = New System.Windows.Forms.Label()
        Me.lcMatrixText9 = New System.Windows.Forms.Label()
        Me.lcMatrixText19 = New System.Windows.Forms.Label()
        Me.lcMatrixText8 = New System.Windows.Forms.Label()
        Me.lcMatrixText13 = New System.Windows.Forms.Label()
        Me.lcMatrixText5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.lcPanelTextFat3)
        Me.Panel3.Controls.Add(Me.hRed)
        Me.Panel3.Controls.Add(Me.hBlack)
        Me.Panel3.Controls.Add(Me.hGreen)
        Me.Panel3.Controls.Add(Me.hBlue)
        Me.Panel3.Controls.Add(Me.hWhite)
        Me.Panel3.Controls.Add(Me.lcPanelTextFat2)
        Me.Panel3.Controls.Add(Me.lcPanelTextFat1)
        Me.Panel3.Controls.Add(Me.lcPaneltext1)
        Me.Panel3.Controls.Add(Me.vRed)
        Me.Panel3.Controls.Add(Me.vBlack)
        Me.Panel3.Controls.Add(Me.vGreen)
        Me.Panel3.Controls.Add(Me.vBlue)
        Me.Panel3.Controls.Add(Me.vWhite)
        Me.Panel3.Controls.Add(Me.lcPanelHeader3)
        Me.Panel3.Controls.Add(Me.lcPaneltext2)
        Me.Panel3.Controls.Add(Me.lcPanelHeader2)
        Me.Panel3.Controls.Add(Me.lcPaneltext3)
        Me.Panel3.Controls.Add(Me.lcPanelHeader1)
        Me.Panel3.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel3.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(334, 426)
        Me.Panel3.TabIndex = 3
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox2.Location = New System.Drawing.Point(15, 354)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(295, 1)
        Me.PictureBox2.TabIndex = 28
        Me.PictureBox2.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox6.Location = New System.Drawing.Point(15, 259)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(295, 1)
        Me.PictureBox6.TabIndex = 27
        Me.PictureBox6.TabStop = False
        '
        'lcPanelTextFat3
        '
        Me.lcPanelTextFat3.AutoSize = True
        Me.lcPanelTextFat3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelTextFat3.Location = New System.Drawing.Point(13, 196)
        Me.lcPanelTextFat3.Name = "lcPanelTextFat3"
        Me.lcPanelTextFat3.Size = New System.Drawing.Size(92, 15)
        Me.lcPanelTextFat3.TabIndex = 25
        Me.lcPanelTextFat3.Text = "lcPanelTextFat3"
        '
        'hRed
        '
        Me.hRed.BackColor = System.Drawing.Color.Red
        Me.hRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hRed.Location = New System.Drawing.Point(108, 153)
        Me.hRed.Name = "hRed"
        Me.hRed.Size = New System.Drawing.Size(40, 40)
        Me.hRed.TabIndex = 8
        Me.hRed.TabStop = True
        '
        'hBlack
        '
        Me.hBlack.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.hBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hBlack.Location = New System.Drawing.Point(62, 153)
        Me.hBlack.Name = "hBlack"
        Me.hBlack.Size = New System.Drawing.Size(40, 40)
        Me.hBlack.TabIndex = 7
        Me.hBlack.TabStop = True
        '
        'hGreen
        '
        Me.hGreen.BackColor = System.Drawing.Color.Lime
        Me.hGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hGreen.Location = New System.Drawing.Point(154, 153)
        Me.hGreen.Name = "hGreen"
        Me.hGreen.Size = New System.Drawing.Size(40, 40)
        Me.hGreen.TabIndex = 9
        Me.hGreen.TabStop = True
        '
        'hBlue
        '
        Me.hBlue.BackColor = System.Drawing.Color.Blue
        Me.hBlue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hBlue.Location = New System.Drawing.Point(200, 153)
        Me.hBlue.Name = "hBlue"
        Me.hBlue.Size = New System.Drawing.Size(40, 40)
        Me.hBlue.TabIndex = 10
        Me.hBlue.TabStop = True
        '
        'hWhite
        '
        Me.hWhite.BackColor = System.Drawing.Color.White
        Me.hWhite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hWhite.Location = New System.Drawing.Point(16, 153)
        Me.hWhite.Name = "hWhite"
        Me.hWhite.Size = New System.Drawing.Size(40, 40)
        Me.hWhite.TabIndex = 6
        Me.hWhite.TabStop = True
        '
        'lcPanelTextFat2
        '
        Me.lcPanelTextFat2.AutoSize = True
        Me.lcPanelTextFat2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelTextFat2.Location = New System.Drawing.Point(13, 136)
        Me.lcPanelTextFat2.Name = "lcPanelTextFat2"
        Me.lcPanelTextFat2.Size = New System.Drawing.Size(85, 14)
        Me.lcPanelTextFat2.TabIndex = 19
        Me.lcPanelTextFat2.Text = "lcPanelTextFat2"
        '
        'lcPanelTextFat1
        '
        Me.lcPanelTextFat1.AutoSize = True
        Me.lcPanelTextFat1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelTextFat1.Location = New System.Drawing.Point(13, 76)
        Me.lcPanelTextFat1.Name = "lcPanelTextFat1"
        Me.lcPanelTextFat1.Size = New System.Drawing.Size(85, 14)
        Me.lcPanelTextFat1.TabIndex = 18
        Me.lcPanelTextFat1.Text = "lcPanelTextFat1"
        '
        'lcPaneltext1
        '
        Me.lcPaneltext1.AutoSize = True
        Me.lcPaneltext1.Location = New System.Drawing.Point(13, 39)
        Me.lcPaneltext1.Name = "lcPaneltext1"
        Me.lcPaneltext1.Size = New System.Drawing.Size(73, 14)
        Me.lcPaneltext1.TabIndex = 17
        Me.lcPaneltext1.Text = "lcPaneltext1"
        '
        'vRed
        '
        Me.vRed.BackColor = System.Drawing.Color.Red
        Me.vRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vRed.Location = New System.Drawing.Point(108, 93)
        Me.vRed.Name = "vRed"
        Me.vRed.Size = New System.Drawing.Size(40, 40)
        Me.vRed.TabIndex = 3
        Me.vRed.TabStop = True
        '
        'vBlack
        '
        Me.vBlack.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.vBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vBlack.Location = New System.Drawing.Point(62, 93)
        Me.vBlack.Name = "vBlack"
        Me.vBlack.Size = New System.Drawing.Size(40, 40)
        Me.vBlack.TabIndex = 2
        Me.vBlack.TabStop = True
        '
        'vGreen
        '
        Me.vGreen.BackColor = System.Drawing.Color.Lime
        Me.vGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vGreen.Location = New System.Drawing.Point(154, 93)
        Me.vGreen.Name = "vGreen"
        Me.vGreen.Size = New System.Drawing.Size(40, 40)
        Me.vGreen.TabIndex = 4
        Me.vGreen.TabStop = True
        '
        'vBlue
        '
        Me.vBlue.BackColor = System.Drawing.Color.Blue
        Me.vBlue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vBlue.Location = New System.Drawing.Point(200, 93)
        Me.vBlue.Name = "vBlue"
        Me.vBlue.Size = New System.Drawing.Size(40, 40)
        Me.vBlue.TabIndex = 5
        Me.vBlue.TabStop = True
        '
        'vWhite
        '
        Me.vWhite.BackColor = System.Drawing.Color.White
        Me.vWhite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vWhite.Location = New System.Drawing.Point(16, 93)
        Me.vWhite.Name = "vWhite"
        Me.vWhite.Size = New System.Drawing.Size(40, 40)
        Me.vWhite.TabIndex = 1
        Me.vWhite.TabStop = True
        '
        'lcPanelHeader3
        '
        Me.lcPanelHeader3.AutoSize = True
        Me.lcPanelHeader3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lcPanelHeader3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lcPanelHeader3.Location = New System.Drawing.Point(11, 363)
        Me.lcPanelHeader3.Name = "lcPanelHeader3"
        Me.lcPanelHeader3.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader3.TabIndex = 8
        Me.lcPanelHeader3.Text = "lcPanelHeader3"
        '
        'lcPaneltext2
        '
        Me.lcPaneltext2.AutoSize = True
        Me.lcPaneltext2.Location = New System.Drawing.Point(13, 299)
        Me.lcPaneltext2.Name = "lcPaneltext2"
        Me.lcPaneltext2.Size = New System.Drawing.Size(73, 14)
        Me.lcPaneltext2.TabIndex = 7
        Me.lcPaneltext2.Text = "lcPaneltext2"
        '
        'lcPanelHeader2
        '
        Me.lcPanelHeader2.AutoSize = True
        Me.lcPanelHeader2.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lcPanelHeader2.Location = New System.Drawing.Point(11, 267)
        Me.lcPanelHeader2.Name = "lcPanelHeader2"
        Me.lcPanelHeader2.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader2.TabIndex = 6
        Me.lcPanelHeader2.Text = "lcPanelHeader2"
        '
        'lcPaneltext3
        '
        Me.lcPaneltext3.AutoSize = True
        Me.lcPaneltext3.Location = New System.Drawing.Point(13, 396)
        Me.lcPaneltext3.Name = "lcPaneltext3"
        Me.lcPaneltext3.Size = New System.Drawing.Size(73, 14)
        Me.lcPaneltext3.TabIndex = 5
        Me.lcPaneltext3.Text = "lcPaneltext3"
        '
        'lcPanelHeader1
        '
        Me.lcPanelHeader1.AutoSize = True
        Me.lcPanelHeader1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelHeader1.Location = New System.Drawing.Point(11, 4)
        Me.lcPanelHeader1.Name = "lcPanelHeader1"
        Me.lcPanelHeader1.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader1.TabIndex = 0
        Me.lcPanelHeader1.Text = "lcPanelHeader1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(14, 214)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(224, 36)
        Me.FlowLayoutPanel1.TabIndex = 29
        '
        'lcHeader1
        '
        Me.lcHeader1.AutoSize = True
        Me.lcHeader1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcHeader1.Location = New System.Drawing.Point(360, 7)
        Me.lcHeader1.Name = "lcHeader1"
        Me.lcHeader1.Size = New System.Drawing.Size(100, 26)
        Me.lcHeader1.TabIndex = 14
        Me.lcHeader1.Text = "lcHeader1"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.color
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat10)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat5)
        Me.Panel2.Controls.Add(Me.lcMatrixText24)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat9)
        Me.Panel2.Controls.Add(Me.lcMatrixText23)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat1)
        Me.Panel2.Controls.Add(Me.lcMatrixText22)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat8)
        Me.Panel2.Controls.Add(Me.lcMatrixText21)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat4)
        Me.Panel2.Controls.Add(Me.lcMatrixText25)
        Me.Panel2.Controls.Add(Me.lcMatrixText20)
        Me.Panel2.Controls.Add(Me.lcMatrixText15)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat7)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat2)
        Me.Panel2.Controls.Add(Me.lcMatrixText14)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat6)
        Me.Panel2.Controls.Add(Me.lcMatrixTextFat3)
        Me.Panel2.Controls.Add(Me.lcMatrixText18)
        Me.Panel2.Controls.Add(Me.lcMatrixText10)
        Me.Panel2.Controls.Add(Me.lcMatrixText2)
        Me.Panel2.Controls.Add(Me.lcMatrixText17)
        Me.Panel2.Controls.Add(Me.lcMatrixText7)
        Me.Panel2.Controls.Add(Me.lcMatrixText12)
        Me.Panel2.Controls.Add(Me.lcMatrixText6)
        Me.Panel2.Controls.Add(Me.lcMatrixText1)
        Me.Panel2.Controls.Add(Me.lcMatrixText16)
        Me.Panel2.Controls.Add(Me.lcMatrixText3)
        Me.Panel2.Controls.Add(Me.lcMatrixText11)
        Me.Panel2.Controls.Add(Me.lcMatrixText4)
        Me.Panel2.Controls.Add(Me.lcMatrixText9)
        Me.Panel2.Controls.Add(Me.lcMatrixText19)
        Me.Panel2.Controls.Add(Me.lcMatrixText8)
        Me.Panel2.Controls.Add(Me.lcMatrixText13)
        Me.Panel2.Controls.Add(Me.lcMatrixText5)
        Me.Panel2.Location = New System.Drawing.Point(365, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(630, 370)
        Me.Panel2.TabIndex = 43
        '
        'lcMatrixTextFat10
        '
        Me.lcMatrixTextFat10.AutoSize = True
        Me.lcMatrixTextFat10.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat10.Location = New System.Drawing.Point(14, 307)
        Me.lcMatrixTextFat10.Name = "lcMatrixTextFat10"
        Me.lcMatrixTextFat10.Size = New System.Drawing.Size(105, 15)
        Me.lcMatrixTextFat10.TabIndex = 37
        Me.lcMatrixTextFat10.Text = "lcMatrixTextFat10"
        '
        'lcMatrixTextFat5
        '
        Me.lcMatrixTextFat5.AutoSize = True
        Me.lcMatrixTextFat5.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat5.Location = New System.Drawing.Point(527, 24)
        Me.lcMatrixTextFat5.Name = "lcMatrixTextFat5"
        Me.lcMatrixTextFat5.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat5.TabIndex = 42
        Me.lcMatrixTextFat5.Text = "lcMatrixTextFat5"
        '
        'lcMatrixText24
        '
        Me.lcMatrixText24.AutoSize = True
        Me.lcMatrixText24.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText24.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText24.Location = New System.Drawing.Point(424, 306)
        Me.lcMatrixText24.Name = "lcMatrixText24"
        Me.lcMatrixText24.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText24.TabIndex = 28
        Me.lcMatrixText24.Text = "lcMatrixText24"
        '
        'lcMatrixTextFat9
        '
        Me.lcMatrixTextFat9.AutoSize = True
        Me.lcMatrixTextFat9.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat9.Location = New System.Drawing.Point(14, 250)
        Me.lcMatrixTextFat9.Name = "lcMatrixTextFat9"
        Me.lcMatrixTextFat9.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat9.TabIndex = 36
        Me.lcMatrixTextFat9.Text = "lcMatrixTextFat9"
        '
        'lcMatrixText23
        '
        Me.lcMatrixText23.AutoSize = True
        Me.lcMatrixText23.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText23.Location = New System.Drawing.Point(322, 306)
        Me.lcMatrixText23.Name = "lcMatrixText23"
        Me.lcMatrixText23.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText23.TabIndex = 24
        Me.lcMatrixText23.Text = "lcMatrixText23"
        '
        'lcMatrixTextFat1
        '
        Me.lcMatrixTextFat1.AutoSize = True
        Me.lcMatrixTextFat1.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat1.Location = New System.Drawing.Point(117, 24)
        Me.lcMatrixTextFat1.Name = "lcMatrixTextFat1"
        Me.lcMatrixTextFat1.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat1.TabIndex = 38
        Me.lcMatrixTextFat1.Text = "lcMatrixTextFat1"
        '
        'lcMatrixText22
        '
        Me.lcMatrixText22.AutoSize = True
        Me.lcMatrixText22.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText22.Location = New System.Drawing.Point(220, 306)
        Me.lcMatrixText22.Name = "lcMatrixText22"
        Me.lcMatrixText22.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText22.TabIndex = 20
        Me.lcMatrixText22.Text = "lcMatrixText22"
        '
        'lcMatrixTextFat8
        '
        Me.lcMatrixTextFat8.AutoSize = True
        Me.lcMatrixTextFat8.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat8.Location = New System.Drawing.Point(14, 194)
        Me.lcMatrixTextFat8.Name = "lcMatrixTextFat8"
        Me.lcMatrixTextFat8.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat8.TabIndex = 35
        Me.lcMatrixTextFat8.Text = "lcMatrixTextFat8"
        '
        'lcMatrixText21
        '
        Me.lcMatrixText21.AutoSize = True
        Me.lcMatrixText21.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText21.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText21.Location = New System.Drawing.Point(117, 306)
        Me.lcMatrixText21.Name = "lcMatrixText21"
        Me.lcMatrixText21.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText21.TabIndex = 16
        Me.lcMatrixText21.Text = "lcMatrixText21"
        '
        'lcMatrixTextFat4
        '
        Me.lcMatrixTextFat4.AutoSize = True
        Me.lcMatrixTextFat4.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat4.Location = New System.Drawing.Point(424, 24)
        Me.lcMatrixTextFat4.Name = "lcMatrixTextFat4"
        Me.lcMatrixTextFat4.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat4.TabIndex = 41
        Me.lcMatrixTextFat4.Text = "lcMatrixTextFat4"
        '
        'lcMatrixText25
        '
        Me.lcMatrixText25.AutoSize = True
        Me.lcMatrixText25.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText25.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText25.ForeColor = System.Drawing.Color.White
        Me.lcMatrixText25.Location = New System.Drawing.Point(527, 306)
        Me.lcMatrixText25.Name = "lcMatrixText25"
        Me.lcMatrixText25.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText25.TabIndex = 12
        Me.lcMatrixText25.Text = "lcMatrixText25"
        '
        'lcMatrixText20
        '
        Me.lcMatrixText20.AutoSize = True
        Me.lcMatrixText20.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText20.Location = New System.Drawing.Point(527, 249)
        Me.lcMatrixText20.Name = "lcMatrixText20"
        Me.lcMatrixText20.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText20.TabIndex = 32
        Me.lcMatrixText20.Text = "lcMatrixText20"
        '
        'lcMatrixText15
        '
        Me.lcMatrixText15.AutoSize = True
        Me.lcMatrixText15.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText15.Location = New System.Drawing.Point(527, 193)
        Me.lcMatrixText15.Name = "lcMatrixText15"
        Me.lcMatrixText15.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText15.TabIndex = 31
        Me.lcMatrixText15.Text = "lcMatrixText15"
        '
        'lcMatrixTextFat7
        '
        Me.lcMatrixTextFat7.AutoSize = True
        Me.lcMatrixTextFat7.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat7.ForeColor = System.Drawing.Color.White
        Me.lcMatrixTextFat7.Location = New System.Drawing.Point(14, 137)
        Me.lcMatrixTextFat7.Name = "lcMatrixTextFat7"
        Me.lcMatrixTextFat7.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat7.TabIndex = 34
        Me.lcMatrixTextFat7.Text = "lcMatrixTextFat7"
        '
        'lcMatrixTextFat2
        '
        Me.lcMatrixTextFat2.AutoSize = True
        Me.lcMatrixTextFat2.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat2.ForeColor = System.Drawing.Color.White
        Me.lcMatrixTextFat2.Location = New System.Drawing.Point(220, 24)
        Me.lcMatrixTextFat2.Name = "lcMatrixTextFat2"
        Me.lcMatrixTextFat2.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat2.TabIndex = 39
        Me.lcMatrixTextFat2.Text = "lcMatrixTextFat2"
        '
        'lcMatrixText14
        '
        Me.lcMatrixText14.AutoSize = True
        Me.lcMatrixText14.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText14.Location = New System.Drawing.Point(424, 193)
        Me.lcMatrixText14.Name = "lcMatrixText14"
        Me.lcMatrixText14.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText14.TabIndex = 27
        Me.lcMatrixText14.Text = "lcMatrixText14"
        '
        'lcMatrixTextFat6
        '
        Me.lcMatrixTextFat6.AutoSize = True
        Me.lcMatrixTextFat6.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat6.Location = New System.Drawing.Point(14, 81)
        Me.lcMatrixTextFat6.Name = "lcMatrixTextFat6"
        Me.lcMatrixTextFat6.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat6.TabIndex = 33
        Me.lcMatrixTextFat6.Text = "lcMatrixTextFat6"
        '
        'lcMatrixTextFat3
        '
        Me.lcMatrixTextFat3.AutoSize = True
        Me.lcMatrixTextFat3.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixTextFat3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lcMatrixTextFat3.Location = New System.Drawing.Point(322, 24)
        Me.lcMatrixTextFat3.Name = "lcMatrixTextFat3"
        Me.lcMatrixTextFat3.Size = New System.Drawing.Size(98, 15)
        Me.lcMatrixTextFat3.TabIndex = 40
        Me.lcMatrixTextFat3.Text = "lcMatrixTextFat3"
        '
        'lcMatrixText18
        '
        Me.lcMatrixText18.AutoSize = True
        Me.lcMatrixText18.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText18.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText18.Location = New System.Drawing.Point(322, 249)
        Me.lcMatrixText18.Name = "lcMatrixText18"
        Me.lcMatrixText18.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText18.TabIndex = 23
        Me.lcMatrixText18.Text = "lcMatrixText18"
        '
        'lcMatrixText10
        '
        Me.lcMatrixText10.AutoSize = True
        Me.lcMatrixText10.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText10.Location = New System.Drawing.Point(527, 136)
        Me.lcMatrixText10.Name = "lcMatrixText10"
        Me.lcMatrixText10.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText10.TabIndex = 30
        Me.lcMatrixText10.Text = "lcMatrixText10"
        '
        'lcMatrixText2
        '
        Me.lcMatrixText2.AutoSize = True
        Me.lcMatrixText2.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText2.Location = New System.Drawing.Point(220, 79)
        Me.lcMatrixText2.Name = "lcMatrixText2"
        Me.lcMatrixText2.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText2.TabIndex = 8
        Me.lcMatrixText2.Text = "lcMatrixText2"
        '
        'lcMatrixText17
        '
        Me.lcMatrixText17.AutoSize = True
        Me.lcMatrixText17.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText17.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText17.Location = New System.Drawing.Point(220, 249)
        Me.lcMatrixText17.Name = "lcMatrixText17"
        Me.lcMatrixText17.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText17.TabIndex = 19
        Me.lcMatrixText17.Text = "lcMatrixText17"
        '
        'lcMatrixText7
        '
        Me.lcMatrixText7.AutoSize = True
        Me.lcMatrixText7.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText7.ForeColor = System.Drawing.Color.White
        Me.lcMatrixText7.Location = New System.Drawing.Point(220, 136)
        Me.lcMatrixText7.Name = "lcMatrixText7"
        Me.lcMatrixText7.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText7.TabIndex = 9
        Me.lcMatrixText7.Text = "lcMatrixText7"
        '
        'lcMatrixText12
        '
        Me.lcMatrixText12.AutoSize = True
        Me.lcMatrixText12.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText12.Location = New System.Drawing.Point(220, 193)
        Me.lcMatrixText12.Name = "lcMatrixText12"
        Me.lcMatrixText12.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText12.TabIndex = 17
        Me.lcMatrixText12.Text = "lcMatrixText12"
        '
        'lcMatrixText6
        '
        Me.lcMatrixText6.AutoSize = True
        Me.lcMatrixText6.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText6.Location = New System.Drawing.Point(117, 136)
        Me.lcMatrixText6.Name = "lcMatrixText6"
        Me.lcMatrixText6.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText6.TabIndex = 29
        Me.lcMatrixText6.Text = "lcMatrixText6"
        '
        'lcMatrixText1
        '
        Me.lcMatrixText1.AutoSize = True
        Me.lcMatrixText1.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText1.ForeColor = System.Drawing.Color.White
        Me.lcMatrixText1.Location = New System.Drawing.Point(117, 79)
        Me.lcMatrixText1.Name = "lcMatrixText1"
        Me.lcMatrixText1.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText1.TabIndex = 13
        Me.lcMatrixText1.Text = "lcMatrixText1"
        '
        'lcMatrixText16
        '
        Me.lcMatrixText16.AutoSize = True
        Me.lcMatrixText16.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText16.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText16.Location = New System.Drawing.Point(117, 249)
        Me.lcMatrixText16.Name = "lcMatrixText16"
        Me.lcMatrixText16.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText16.TabIndex = 15
        Me.lcMatrixText16.Text = "lcMatrixText16"
        '
        'lcMatrixText3
        '
        Me.lcMatrixText3.AutoSize = True
        Me.lcMatrixText3.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText3.Location = New System.Drawing.Point(322, 79)
        Me.lcMatrixText3.Name = "lcMatrixText3"
        Me.lcMatrixText3.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText3.TabIndex = 18
        Me.lcMatrixText3.Text = "lcMatrixText3"
        '
        'lcMatrixText11
        '
        Me.lcMatrixText11.AutoSize = True
        Me.lcMatrixText11.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText11.Location = New System.Drawing.Point(117, 193)
        Me.lcMatrixText11.Name = "lcMatrixText11"
        Me.lcMatrixText11.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText11.TabIndex = 14
        Me.lcMatrixText11.Text = "lcMatrixText11"
        '
        'lcMatrixText4
        '
        Me.lcMatrixText4.AutoSize = True
        Me.lcMatrixText4.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText4.Location = New System.Drawing.Point(424, 79)
        Me.lcMatrixText4.Name = "lcMatrixText4"
        Me.lcMatrixText4.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText4.TabIndex = 21
        Me.lcMatrixText4.Text = "lcMatrixText4"
        '
        'lcMatrixText9
        '
        Me.lcMatrixText9.AutoSize = True
        Me.lcMatrixText9.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText9.Location = New System.Drawing.Point(424, 136)
        Me.lcMatrixText9.Name = "lcMatrixText9"
        Me.lcMatrixText9.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText9.TabIndex = 26
        Me.lcMatrixText9.Text = "lcMatrixText9"
        '
        'lcMatrixText19
        '
        Me.lcMatrixText19.AutoSize = True
        Me.lcMatrixText19.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText19.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText19.ForeColor = System.Drawing.Color.White
        Me.lcMatrixText19.Location = New System.Drawing.Point(424, 249)
        Me.lcMatrixText19.Name = "lcMatrixText19"
        Me.lcMatrixText19.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText19.TabIndex = 11
        Me.lcMatrixText19.Text = "lcMatrixText19"
        '
        'lcMatrixText8
        '
        Me.lcMatrixText8.AutoSize = True
        Me.lcMatrixText8.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText8.Location = New System.Drawing.Point(322, 136)
        Me.lcMatrixText8.Name = "lcMatrixText8"
        Me.lcMatrixText8.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText8.TabIndex = 22
        Me.lcMatrixText8.Text = "lcMatrixText8"
        '
        'lcMatrixText13
        '
        Me.lcMatrixText13.AutoSize = True
        Me.lcMatrixText13.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText13.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText13.ForeColor = System.Drawing.Color.White
        Me.lcMatrixText13.Location = New System.Drawing.Point(322, 193)
        Me.lcMatrixText13.Name = "lcMatrixText13"
        Me.lcMatrixText13.Size = New System.Drawing.Size(83, 14)
        Me.lcMatrixText13.TabIndex = 10
        Me.lcMatrixText13.Text = "lcMatrixText13"
        '
        'lcMatrixText5
        '
        Me.lcMatrixText5.AutoSize = True
        Me.lcMatrixText5.BackColor = System.Drawing.Color.Transparent
        Me.lcMatrixText5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixText5.Location = New System.Drawing.Point(527, 79)
        Me.lcMatrixText5.Name = "lcMatrixText5"
        Me.lcMatrixText5.Size = New System.Drawing.Size(77, 14)
        Me.lcMatrixText5.TabIndex = 25
        Me.lcMatrixText5.Text = "lcMatrixText5"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox1.Location = New System.Drawing.Point(338, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 422)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'dashLightingColors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lcHeader1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(1015, 432)
        Me.MinimumSize = New System.Drawing.Size(1015, 432)
        Me.Name = "dashLightingColors"
        Me.Size = New System.Drawing.Size(1015, 432)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lcPaneltext2 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader2 As System.Windows.Forms.Label
    Friend WithEvents lcPaneltext3 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lcPanelHeader3 As System.Windows.Forms.Label
    Friend WithEvents vWhite As System.Windows.Forms.Panel
    Friend WithEvents vRed As System.Windows.Forms.Panel
    Friend WithEvents vBlack As System.Windows.Forms.Panel
    Friend WithEvents vGreen As System.Windows.Forms.Panel
    Friend WithEvents vBlue As System.Windows.Forms.Panel
    Friend WithEvents hRed As System.Windows.Forms.Panel
    Friend WithEvents hBlack As System.Windows.Forms.Panel
    Friend WithEvents hGreen As System.Windows.Forms.Panel
    Friend WithEvents hBlue As System.Windows.Forms.Panel
    Friend WithEvents hWhite As System.Windows.Forms.Panel
    Friend WithEvents lcPanelTextFat2 As System.Windows.Forms.Label
    Friend WithEvents lcPanelTextFat1 As System.Windows.Forms.Label
    Friend WithEvents lcPaneltext1 As System.Windows.Forms.Label
    Friend WithEvents lcPanelTextFat3 As System.Windows.Forms.Label
    Friend WithEvents lcHeader1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lcMatrixText5 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText13 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText8 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText19 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText9 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText4 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText11 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText3 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText16 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText1 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText6 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText12 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText7 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText17 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText2 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText10 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText18 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat3 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat6 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText14 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat2 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat7 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText15 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText20 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText25 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat4 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText21 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat8 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText22 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat1 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText23 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat9 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixText24 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat5 As System.Windows.Forms.Label
    Friend WithEvents lcMatrixTextFat10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
