<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dashLensCalculator
    Inherits System.Windows.Forms.UserControl

    'UserControl-Ã¼berschreibt den LÃ¶schvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benÃ¶tigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist fÃ¼r den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer mÃ¶glich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht mÃ¶glich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lcDistance = New System.Windows.Forms.TextBox()
        Me.lcFovH = New System.Windows.Forms.TextBox()
        Me.lcFovW = New System.Windows.Forms.TextBox()
        Me.lcResolution = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lcDistanceInfo = New System.Windows.Forms.Label()
        Me.lcFovWInfo = New System.Windows.Forms.Label()
        Me.lcFovHInfo = New System.Windows.Forms.Label()
        Me.lcResolutionInfo = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.lcChangeG = New System.Windows.Forms.RadioButton()
        Me.lcChangeN = New System.Windows.Forms.RadioButton()
        Me.lcChangeK = New System.Windows.Forms.RadioButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lcPanelHeader4 = New System.Windows.Forms.Label()
        Me.lcResolution_now = New System.Windows.Forms.Label()
        Me.lcPanelTextFat1 = New System.Windows.Forms.Label()
        Me.lcPanelHeader1 = New System.Windows.Forms.Label()
        Me.lcPanelTextFat2 = New System.Windows.Forms.Label()
        Me.lcPanelHeader2 = New System.Windows.Forms.Label()
        Me.lcPanelHeader3 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lcDistance
        '
        Me.lcDistance.BackColor = System.Drawing.Color.White
        Me.lcDistance.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcDistance.Location = New System.Drawing.Point(16, 70)
        Me.lcDistance.MaxLength = 15
        Me.lcDistance.Name = "lcDistance"
        Me.lcDistance.Size = New System.Drawing.Size(167, 23)
        Me.lcDistance.TabIndex = 0
        '
        'lcFovH
        '
        Me.lcFovH.BackColor = System.Drawing.Color.White
        Me.lcFovH.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcFovH.Location = New System.Drawing.Point(16, 182)
        Me.lcFovH.MaxLength = 12
        Me.lcFovH.Name = "lcFovH"
        Me.lcFovH.Size = New System.Drawing.Size(134, 23)
        Me.lcFovH.TabIndex = 2
        '
        'lcFovW
        '
        Me.lcFovW.BackColor = System.Drawing.Color.White
        Me.lcFovW.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcFovW.Location = New System.Drawing.Point(168, 131)
        Me.lcFovW.MaxLength = 12
        Me.lcFovW.Name = "lcFovW"
        Me.lcFovW.Size = New System.Drawing.Size(134, 23)
        Me.lcFovW.TabIndex = 1
        '
        'lcResolution
        '
        Me.lcResolution.BackColor = System.Drawing.Color.White
        Me.lcResolution.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcResolution.Location = New System.Drawing.Point(16, 267)
        Me.lcResolution.MaxLength = 15
        Me.lcResolution.Name = "lcResolution"
        Me.lcResolution.Size = New System.Drawing.Size(167, 23)
        Me.lcResolution.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox11)
        Me.Panel3.Controls.Add(Me.PictureBox10)
        Me.Panel3.Controls.Add(Me.PictureBox9)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.lcDistanceInfo)
        Me.Panel3.Controls.Add(Me.lcFovWInfo)
        Me.Panel3.Controls.Add(Me.lcFovHInfo)
        Me.Panel3.Controls.Add(Me.lcResolutionInfo)
        Me.Panel3.Controls.Add(Me.PictureBox8)
        Me.Panel3.Controls.Add(Me.PictureBox7)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.lcChangeG)
        Me.Panel3.Controls.Add(Me.lcChangeN)
        Me.Panel3.Controls.Add(Me.lcChangeK)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.lcFovW)
        Me.Panel3.Controls.Add(Me.lcPanelHeader4)
        Me.Panel3.Controls.Add(Me.lcResolution_now)
        Me.Panel3.Controls.Add(Me.lcPanelTextFat1)
        Me.Panel3.Controls.Add(Me.lcPanelHeader1)
        Me.Panel3.Controls.Add(Me.lcResolution)
        Me.Panel3.Controls.Add(Me.lcPanelTextFat2)
        Me.Panel3.Controls.Add(Me.lcPanelHeader2)
        Me.Panel3.Controls.Add(Me.lcFovH)
        Me.Panel3.Controls.Add(Me.lcDistance)
        Me.Panel3.Controls.Add(Me.lcPanelHeader3)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(334, 426)
        Me.Panel3.TabIndex = 15
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox11.Location = New System.Drawing.Point(16, 33)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(295, 1)
        Me.PictureBox11.TabIndex = 37
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = Global.pelmevex.My.Resources.Resources.Brennweite3
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Location = New System.Drawing.Point(206, 360)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(95, 54)
        Me.PictureBox10.TabIndex = 36
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = Global.pelmevex.My.Resources.Resources.Brennweite2
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(105, 361)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(95, 53)
        Me.PictureBox9.TabIndex = 35
        Me.PictureBox9.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.pelmevex.My.Resources.Resources.benoetigte_Aufloesung
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(189, 257)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(121, 57)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'lcDistanceInfo
        '
        Me.lcDistanceInfo.AutoSize = True
        Me.lcDistanceInfo.BackColor = System.Drawing.Color.White
        Me.lcDistanceInfo.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.lcDistanceInfo.ForeColor = System.Drawing.Color.Gray
        Me.lcDistanceInfo.Location = New System.Drawing.Point(153, 73)
        Me.lcDistanceInfo.Name = "lcDistanceInfo"
        Me.lcDistanceInfo.Size = New System.Drawing.Size(27, 15)
        Me.lcDistanceInfo.TabIndex = 34
        Me.lcDistanceInfo.Text = "mm"
        '
        'lcFovWInfo
        '
        Me.lcFovWInfo.AutoSize = True
        Me.lcFovWInfo.BackColor = System.Drawing.Color.White
        Me.lcFovWInfo.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.lcFovWInfo.ForeColor = System.Drawing.Color.Gray
        Me.lcFovWInfo.Location = New System.Drawing.Point(272, 134)
        Me.lcFovWInfo.Name = "lcFovWInfo"
        Me.lcFovWInfo.Size = New System.Drawing.Size(27, 15)
        Me.lcFovWInfo.TabIndex = 33
        Me.lcFovWInfo.Text = "mm"
        '
        'lcFovHInfo
        '
        Me.lcFovHInfo.AutoSize = True
        Me.lcFovHInfo.BackColor = System.Drawing.Color.White
        Me.lcFovHInfo.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.lcFovHInfo.ForeColor = System.Drawing.Color.Gray
        Me.lcFovHInfo.Location = New System.Drawing.Point(120, 185)
        Me.lcFovHInfo.Name = "lcFovHInfo"
        Me.lcFovHInfo.Size = New System.Drawing.Size(27, 15)
        Me.lcFovHInfo.TabIndex = 32
        Me.lcFovHInfo.Text = "mm"
        '
        'lcResolutionInfo
        '
        Me.lcResolutionInfo.AutoSize = True
        Me.lcResolutionInfo.BackColor = System.Drawing.Color.White
        Me.lcResolutionInfo.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.lcResolutionInfo.ForeColor = System.Drawing.Color.Gray
        Me.lcResolutionInfo.Location = New System.Drawing.Point(135, 270)
        Me.lcResolutionInfo.Name = "lcResolutionInfo"
        Me.lcResolutionInfo.Size = New System.Drawing.Size(45, 15)
        Me.lcResolutionInfo.TabIndex = 31
        Me.lcResolutionInfo.Text = "Px/mm"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox8.Location = New System.Drawing.Point(15, 102)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(295, 1)
        Me.PictureBox8.TabIndex = 30
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox7.Location = New System.Drawing.Point(15, 227)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(295, 1)
        Me.PictureBox7.TabIndex = 29
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox6.Location = New System.Drawing.Point(15, 315)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(295, 1)
        Me.PictureBox6.TabIndex = 28
        Me.PictureBox6.TabStop = False
        '
        'lcChangeG
        '
        Me.lcChangeG.Location = New System.Drawing.Point(214, 344)
        Me.lcChangeG.Name = "lcChangeG"
        Me.lcChangeG.Size = New System.Drawing.Size(93, 18)
        Me.lcChangeG.TabIndex = 6
        Me.lcChangeG.TabStop = True
        Me.lcChangeG.Text = "lcChangeG"
        Me.lcChangeG.UseVisualStyleBackColor = True
        '
        'lcChangeN
        '
        Me.lcChangeN.Location = New System.Drawing.Point(115, 344)
        Me.lcChangeN.Name = "lcChangeN"
        Me.lcChangeN.Size = New System.Drawing.Size(93, 18)
        Me.lcChangeN.TabIndex = 5
        Me.lcChangeN.Text = "lcChangeN"
        Me.lcChangeN.UseVisualStyleBackColor = True
        '
        'lcChangeK
        '
        Me.lcChangeK.Location = New System.Drawing.Point(16, 344)
        Me.lcChangeK.Name = "lcChangeK"
        Me.lcChangeK.Size = New System.Drawing.Size(93, 18)
        Me.lcChangeK.TabIndex = 4
        Me.lcChangeK.TabStop = True
        Me.lcChangeK.Text = "lcChangeK"
        Me.lcChangeK.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = Global.pelmevex.My.Resources.Resources.Brennweite1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(4, 360)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(95, 54)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'lcPanelHeader4
        '
        Me.lcPanelHeader4.AutoSize = True
        Me.lcPanelHeader4.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelHeader4.Location = New System.Drawing.Point(11, 317)
        Me.lcPanelHeader4.Name = "lcPanelHeader4"
        Me.lcPanelHeader4.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader4.TabIndex = 21
        Me.lcPanelHeader4.Text = "lcPanelHeader4"
        '
        'lcResolution_now
        '
        Me.lcResolution_now.AutoSize = True
        Me.lcResolution_now.Location = New System.Drawing.Point(13, 293)
        Me.lcResolution_now.Name = "lcResolution_now"
        Me.lcResolution_now.Size = New System.Drawing.Size(34, 14)
        Me.lcResolution_now.TabIndex = 20
        Me.lcResolution_now.Text = "= ???"
        '
        'lcPanelTextFat1
        '
        Me.lcPanelTextFat1.AutoSize = True
        Me.lcPanelTextFat1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelTextFat1.Location = New System.Drawing.Point(165, 114)
        Me.lcPanelTextFat1.Name = "lcPanelTextFat1"
        Me.lcPanelTextFat1.Size = New System.Drawing.Size(85, 14)
        Me.lcPanelTextFat1.TabIndex = 24
        Me.lcPanelTextFat1.Text = "lcPanelTextFat1"
        '
        'lcPanelHeader1
        '
        Me.lcPanelHeader1.AutoSize = True
        Me.lcPanelHeader1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelHeader1.Location = New System.Drawing.Point(11, 35)
        Me.lcPanelHeader1.Name = "lcPanelHeader1"
        Me.lcPanelHeader1.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader1.TabIndex = 0
        Me.lcPanelHeader1.Text = "lcPanelHeader1"
        '
        'lcPanelTextFat2
        '
        Me.lcPanelTextFat2.AutoSize = True
        Me.lcPanelTextFat2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelTextFat2.Location = New System.Drawing.Point(13, 165)
        Me.lcPanelTextFat2.Name = "lcPanelTextFat2"
        Me.lcPanelTextFat2.Size = New System.Drawing.Size(85, 14)
        Me.lcPanelTextFat2.TabIndex = 19
        Me.lcPanelTextFat2.Text = "lcPanelTextFat2"
        '
        'lcPanelHeader2
        '
        Me.lcPanelHeader2.AutoSize = True
        Me.lcPanelHeader2.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelHeader2.Location = New System.Drawing.Point(11, 105)
        Me.lcPanelHeader2.Name = "lcPanelHeader2"
        Me.lcPanelHeader2.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader2.TabIndex = 23
        Me.lcPanelHeader2.Text = "lcPanelHeader2"
        '
        'lcPanelHeader3
        '
        Me.lcPanelHeader3.AutoSize = True
        Me.lcPanelHeader3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcPanelHeader3.Location = New System.Drawing.Point(11, 233)
        Me.lcPanelHeader3.Name = "lcPanelHeader3"
        Me.lcPanelHeader3.Size = New System.Drawing.Size(148, 26)
        Me.lcPanelHeader3.TabIndex = 22
        Me.lcPanelHeader3.Text = "lcPanelHeader3"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = Global.pelmevex.My.Resources.Resources.FOV1
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(156, 158)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(154, 66)
        Me.PictureBox5.TabIndex = 20
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = Global.pelmevex.My.Resources.Resources.gewuenschte_Entfernung
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(189, 52)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(121, 41)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.Location = New System.Drawing.Point(2, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(345, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(667, 461)
        Me.FlowLayoutPanel1.TabIndex = 30
        Me.FlowLayoutPanel1.WrapContents = False
        '
        'Timer1
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox1.Location = New System.Drawing.Point(338, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 422)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.pelmevex.My.Resources.Resources.PROFINET_rgb_2010
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(20, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(107, 37)
        Me.Panel1.TabIndex = 31
        '
        'dashLensCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(1015, 432)
        Me.MinimumSize = New System.Drawing.Size(1015, 432)
        Me.Name = "dashLensCalculator"
        Me.Size = New System.Drawing.Size(1015, 432)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lcDistance As System.Windows.Forms.TextBox
    Friend WithEvents lcFovH As System.Windows.Forms.TextBox
    Friend WithEvents lcFovW As System.Windows.Forms.TextBox
    Friend WithEvents lcResolution As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lcResolution_now As System.Windows.Forms.Label
    Friend WithEvents lcPanelTextFat2 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader1 As System.Windows.Forms.Label
    Friend WithEvents lcChangeK As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lcChangeN As System.Windows.Forms.RadioButton
    Friend WithEvents lcChangeG As System.Windows.Forms.RadioButton
    Friend WithEvents lcPanelTextFat1 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader2 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader3 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents lcDistanceInfo As System.Windows.Forms.Label
    Friend WithEvents lcFovWInfo As System.Windows.Forms.Label
    Friend WithEvents lcFovHInfo As System.Windows.Forms.Label
    Friend WithEvents lcResolutionInfo As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
