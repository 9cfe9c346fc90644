<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dashLighting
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
        Me.lChoisePanel = New System.Windows.Forms.Panel()
        Me.lChoiseText2 = New System.Windows.Forms.Label()
        Me.lChoise2 = New System.Windows.Forms.ComboBox()
        Me.lChoise1 = New System.Windows.Forms.ComboBox()
        Me.lChoiseText1 = New System.Windows.Forms.Label()
        Me.lExampleText = New System.Windows.Forms.Label()
        Me.lcMatrixTextFat1 = New System.Windows.Forms.Label()
        Me.lBasic = New System.Windows.Forms.ComboBox()
        Me.lcPaneltext1 = New System.Windows.Forms.Label()
        Me.lcPanelHeader1 = New System.Windows.Forms.Label()
        Me.lcHeader1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lcInfo1 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.lChoisePanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lChoisePanel)
        Me.Panel3.Controls.Add(Me.lChoise1)
        Me.Panel3.Controls.Add(Me.lChoiseText1)
        Me.Panel3.Controls.Add(Me.lExampleText)
        Me.Panel3.Controls.Add(Me.lcMatrixTextFat1)
        Me.Panel3.Controls.Add(Me.lBasic)
        Me.Panel3.Controls.Add(Me.lcPaneltext1)
        Me.Panel3.Controls.Add(Me.lcPanelHeader1)
        Me.Panel3.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(334, 426)
        Me.Panel3.TabIndex = 4
        '
        'lChoisePanel
        '
        Me.lChoisePanel.Controls.Add(Me.lChoiseText2)
        Me.lChoisePanel.Controls.Add(Me.lChoise2)
        Me.lChoisePanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lChoisePanel.Location = New System.Drawing.Point(0, 252)
        Me.lChoisePanel.Name = "lChoisePanel"
        Me.lChoisePanel.Size = New System.Drawing.Size(334, 174)
        Me.lChoisePanel.TabIndex = 25
        '
        'lChoiseText2
        '
        Me.lChoiseText2.AutoSize = True
        Me.lChoiseText2.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.lChoiseText2.Location = New System.Drawing.Point(13, 8)
        Me.lChoiseText2.Name = "lChoiseText2"
        Me.lChoiseText2.Size = New System.Drawing.Size(75, 14)
        Me.lChoiseText2.TabIndex = 24
        Me.lChoiseText2.Text = "lChoiseText2"
        '
        'lChoise2
        '
        Me.lChoise2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lChoise2.FormattingEnabled = True
        Me.lChoise2.Items.AddRange(New Object() {"lCoiseText1", "lCoiseText2"})
        Me.lChoise2.Location = New System.Drawing.Point(16, 25)
        Me.lChoise2.Name = "lChoise2"
        Me.lChoise2.Size = New System.Drawing.Size(290, 22)
        Me.lChoise2.TabIndex = 3
        '
        'lChoise1
        '
        Me.lChoise1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lChoise1.FormattingEnabled = True
        Me.lChoise1.Items.AddRange(New Object() {"lCoiseText1", "lCoiseText2"})
        Me.lChoise1.Location = New System.Drawing.Point(16, 224)
        Me.lChoise1.Name = "lChoise1"
        Me.lChoise1.Size = New System.Drawing.Size(290, 22)
        Me.lChoise1.TabIndex = 2
        '
        'lChoiseText1
        '
        Me.lChoiseText1.AutoSize = True
        Me.lChoiseText1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.lChoiseText1.Location = New System.Drawing.Point(13, 207)
        Me.lChoiseText1.Name = "lChoiseText1"
        Me.lChoiseText1.Size = New System.Drawing.Size(75, 14)
        Me.lChoiseText1.TabIndex = 22
        Me.lChoiseText1.Text = "lChoiseText1"
        '
        'lExampleText
        '
        Me.lExampleText.AutoSize = True
        Me.lExampleText.Location = New System.Drawing.Point(13, 104)
        Me.lExampleText.Name = "lExampleText"
        Me.lExampleText.Size = New System.Drawing.Size(78, 14)
        Me.lExampleText.TabIndex = 20
        Me.lExampleText.Text = "lExampleText"
        '
        'lcMatrixTextFat1
        '
        Me.lcMatrixTextFat1.AutoSize = True
        Me.lcMatrixTextFat1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcMatrixTextFat1.Location = New System.Drawing.Point(13, 90)
        Me.lcMatrixTextFat1.Name = "lcMatrixTextFat1"
        Me.lcMatrixTextFat1.Size = New System.Drawing.Size(91, 14)
        Me.lcMatrixTextFat1.TabIndex = 19
        Me.lcMatrixTextFat1.Text = "lcMatrixTextFat1"
        '
        'lBasic
        '
        Me.lBasic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lBasic.FormattingEnabled = True
        Me.lBasic.Items.AddRange(New Object() {"lCoiseText1", "lCoiseText2", "lCoiseText3"})
        Me.lBasic.Location = New System.Drawing.Point(16, 56)
        Me.lBasic.Name = "lBasic"
        Me.lBasic.Size = New System.Drawing.Size(290, 22)
        Me.lBasic.TabIndex = 1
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
        'lcHeader1
        '
        Me.lcHeader1.AutoSize = True
        Me.lcHeader1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcHeader1.Location = New System.Drawing.Point(360, 7)
        Me.lcHeader1.Name = "lcHeader1"
        Me.lcHeader1.Size = New System.Drawing.Size(100, 26)
        Me.lcHeader1.TabIndex = 15
        Me.lcHeader1.Text = "lcHeader1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(362, 59)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(647, 351)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox1.Location = New System.Drawing.Point(338, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 422)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lcInfo1
        '
        Me.lcInfo1.AutoSize = True
        Me.lcInfo1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcInfo1.Location = New System.Drawing.Point(362, 42)
        Me.lcInfo1.Name = "lcInfo1"
        Me.lcInfo1.Size = New System.Drawing.Size(44, 14)
        Me.lcInfo1.TabIndex = 18
        Me.lcInfo1.Text = "lcInfo1"
        '
        'dashLighting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Controls.Add(Me.lcInfo1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.lcHeader1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(1015, 432)
        Me.MinimumSize = New System.Drawing.Size(1015, 432)
        Me.Name = "dashLighting"
        Me.Size = New System.Drawing.Size(1015, 432)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.lChoisePanel.ResumeLayout(False)
        Me.lChoisePanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lcPaneltext1 As System.Windows.Forms.Label
    Friend WithEvents lcPanelHeader1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lBasic As System.Windows.Forms.ComboBox
    Friend WithEvents lcMatrixTextFat1 As System.Windows.Forms.Label
    Friend WithEvents lExampleText As System.Windows.Forms.Label
    Friend WithEvents lChoise2 As System.Windows.Forms.ComboBox
    Friend WithEvents lChoiseText2 As System.Windows.Forms.Label
    Friend WithEvents lChoise1 As System.Windows.Forms.ComboBox
    Friend WithEvents lChoiseText1 As System.Windows.Forms.Label
    Friend WithEvents lcHeader1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lChoisePanel As System.Windows.Forms.Panel
    Friend WithEvents lcInfo1 As System.Windows.Forms.Label
End Class
