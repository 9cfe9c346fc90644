<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class main
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.borderBot = New System.Windows.Forms.Panel()
        Me.borderLeft = New System.Windows.Forms.Panel()
        Me.borderRight = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.fooPanel = New System.Windows.Forms.Panel()
        Me.fooSplit2 = New System.Windows.Forms.Label()
        Me.fooHomapge = New System.Windows.Forms.Label()
        Me.fooVersion = New System.Windows.Forms.Label()
        Me.fooEmail = New System.Windows.Forms.Label()
        Me.fooSplit1 = New System.Windows.Forms.Label()
        Me.fooCopyright = New System.Windows.Forms.Label()
        Me.navPanel = New System.Windows.Forms.Panel()
        Me.navLanguage = New System.Windows.Forms.Panel()
        Me.setLanguage = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.navLanguageArrow = New System.Windows.Forms.PictureBox()
        Me.navLanguageSelected = New System.Windows.Forms.Label()
        Me.navLanguageGlobe = New System.Windows.Forms.PictureBox()
        Me.navExit = New System.Windows.Forms.PictureBox()
        Me.navHide = New System.Windows.Forms.PictureBox()
        Me.mHeader3 = New System.Windows.Forms.Label()
        Me.mHeader2 = New System.Windows.Forms.Label()
        Me.mHeader1 = New System.Windows.Forms.Label()
        Me.navLogo = New System.Windows.Forms.PictureBox()
        Me.borderTop = New System.Windows.Forms.Panel()
        Me.checkFocus = New System.Windows.Forms.Timer(Me.components)
        Me.dashAnchor = New System.Windows.Forms.Panel()
        Me.MousePos = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.fooPanel.SuspendLayout()
        Me.navPanel.SuspendLayout()
        Me.navLanguage.SuspendLayout()
        Me.setLanguage.SuspendLayout()
        CType(Me.navLanguageArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navLanguageGlobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navHide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'borderBot
        '
        Me.borderBot.BackColor = System.Drawing.Color.Gray
        Me.borderBot.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.borderBot.Location = New System.Drawing.Point(0, 549)
        Me.borderBot.Name = "borderBot"
        Me.borderBot.Size = New System.Drawing.Size(1033, 1)
        Me.borderBot.TabIndex = 3
        '
        'borderLeft
        '
        Me.borderLeft.BackColor = System.Drawing.Color.Gray
        Me.borderLeft.Dock = System.Windows.Forms.DockStyle.Right
        Me.borderLeft.Location = New System.Drawing.Point(1032, 1)
        Me.borderLeft.Name = "borderLeft"
        Me.borderLeft.Size = New System.Drawing.Size(1, 548)
        Me.borderLeft.TabIndex = 5
        '
        'borderRight
        '
        Me.borderRight.BackColor = System.Drawing.Color.Gray
        Me.borderRight.Dock = System.Windows.Forms.DockStyle.Left
        Me.borderRight.Location = New System.Drawing.Point(0, 1)
        Me.borderRight.Name = "borderRight"
        Me.borderRight.Size = New System.Drawing.Size(1, 548)
        Me.borderRight.TabIndex = 6
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(1, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1031, 5)
        Me.Panel5.TabIndex = 7
        '
        'fooPanel
        '
        Me.fooPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.fooPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.fooPanel.Controls.Add(Me.fooSplit2)
        Me.fooPanel.Controls.Add(Me.fooHomapge)
        Me.fooPanel.Controls.Add(Me.fooVersion)
        Me.fooPanel.Controls.Add(Me.fooEmail)
        Me.fooPanel.Controls.Add(Me.fooSplit1)
        Me.fooPanel.Controls.Add(Me.fooCopyright)
        Me.fooPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fooPanel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fooPanel.Location = New System.Drawing.Point(1, 519)
        Me.fooPanel.Name = "fooPanel"
        Me.fooPanel.Size = New System.Drawing.Size(1031, 30)
        Me.fooPanel.TabIndex = 8
        '
        'fooSplit2
        '
        Me.fooSplit2.AutoSize = True
        Me.fooSplit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fooSplit2.Location = New System.Drawing.Point(230, 9)
        Me.fooSplit2.Name = "fooSplit2"
        Me.fooSplit2.Size = New System.Drawing.Size(9, 13)
        Me.fooSplit2.TabIndex = 13
        Me.fooSplit2.Text = "|"
        '
        'fooHomapge
        '
        Me.fooHomapge.AutoSize = True
        Me.fooHomapge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fooHomapge.Location = New System.Drawing.Point(165, 9)
        Me.fooHomapge.Name = "fooHomapge"
        Me.fooHomapge.Size = New System.Drawing.Size(67, 14)
        Me.fooHomapge.TabIndex = 14
        Me.fooHomapge.Text = "www.pelmevex.example"
        '
        'fooVersion
        '
        Me.fooVersion.AutoSize = True
        Me.fooVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.fooVersion.ForeColor = System.Drawing.Color.Gray
        Me.fooVersion.Location = New System.Drawing.Point(982, 9)
        Me.fooVersion.Name = "fooVersion"
        Me.fooVersion.Size = New System.Drawing.Size(43, 14)
        Me.fooVersion.TabIndex = 13
        Me.fooVersion.Text = "0.09.22"
        '
        'fooEmail
        '
        Me.fooEmail.AutoSize = True
        Me.fooEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fooEmail.Location = New System.Drawing.Point(239, 9)
        Me.fooEmail.Name = "fooEmail"
        Me.fooEmail.Size = New System.Drawing.Size(89, 14)
        Me.fooEmail.TabIndex = 12
        Me.fooEmail.Text = "hotline@pelmevex.example"
        '
        'fooSplit1
        '
        Me.fooSplit1.AutoSize = True
        Me.fooSplit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fooSplit1.Location = New System.Drawing.Point(158, 9)
        Me.fooSplit1.Name = "fooSplit1"
        Me.fooSplit1.Size = New System.Drawing.Size(9, 13)
        Me.fooSplit1.TabIndex = 12
        Me.fooSplit1.Text = "|"
        '
        'fooCopyright
        '
        Me.fooCopyright.AutoSize = True
        Me.fooCopyright.Location = New System.Drawing.Point(7, 9)
        Me.fooCopyright.Name = "fooCopyright"
        Me.fooCopyright.Size = New System.Drawing.Size(152, 14)
        Me.fooCopyright.TabIndex = 10
        Me.fooCopyright.Text = "© 2018 pelmevex electronic gmbh"
        '
        'navPanel
        '
        Me.navPanel.BackColor = System.Drawing.Color.White
        Me.navPanel.Controls.Add(Me.navLanguage)
        Me.navPanel.Controls.Add(Me.navExit)
        Me.navPanel.Controls.Add(Me.navHide)
        Me.navPanel.Controls.Add(Me.mHeader3)
        Me.navPanel.Controls.Add(Me.mHeader2)
        Me.navPanel.Controls.Add(Me.mHeader1)
        Me.navPanel.Controls.Add(Me.navLogo)
        Me.navPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.navPanel.Location = New System.Drawing.Point(1, 6)
        Me.navPanel.Name = "navPanel"
        Me.navPanel.Size = New System.Drawing.Size(1031, 65)
        Me.navPanel.TabIndex = 9
        '
        'navLanguage
        '
        Me.navLanguage.BackColor = System.Drawing.Color.White
        Me.navLanguage.ContextMenuStrip = Me.setLanguage
        Me.navLanguage.Controls.Add(Me.navLanguageArrow)
        Me.navLanguage.Controls.Add(Me.navLanguageSelected)
        Me.navLanguage.Controls.Add(Me.navLanguageGlobe)
        Me.navLanguage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.navLanguage.Location = New System.Drawing.Point(230, 24)
        Me.navLanguage.Name = "navLanguage"
        Me.navLanguage.Size = New System.Drawing.Size(46, 20)
        Me.navLanguage.TabIndex = 12
        '
        'setLanguage
        '
        Me.setLanguage.BackColor = System.Drawing.Color.White
        Me.setLanguage.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setLanguage.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.setLanguage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeutschToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.setLanguage.Name = "setLanguage"
        Me.setLanguage.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.setLanguage.Size = New System.Drawing.Size(123, 48)
        '
        'DeutschToolStripMenuItem
        '
        Me.DeutschToolStripMenuItem.Name = "DeutschToolStripMenuItem"
        Me.DeutschToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.DeutschToolStripMenuItem.Text = "Deutsch"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'navLanguageArrow
        '
        Me.navLanguageArrow.BackColor = System.Drawing.Color.Transparent
        Me.navLanguageArrow.BackgroundImage = My.Resources.contArrow
        Me.navLanguageArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.navLanguageArrow.Location = New System.Drawing.Point(34, 6)
        Me.navLanguageArrow.Name = "navLanguageArrow"
        Me.navLanguageArrow.Size = New System.Drawing.Size(8, 8)
        Me.navLanguageArrow.TabIndex = 3
        Me.navLanguageArrow.TabStop = False
        '
        'navLanguageSelected
        '
        Me.navLanguageSelected.AutoSize = True
        Me.navLanguageSelected.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navLanguageSelected.ForeColor = System.Drawing.Color.DarkGray
        Me.navLanguageSelected.Location = New System.Drawing.Point(12, 3)
        Me.navLanguageSelected.Name = "navLanguageSelected"
        Me.navLanguageSelected.Size = New System.Drawing.Size(21, 14)
        Me.navLanguageSelected.TabIndex = 2
        Me.navLanguageSelected.Text = "DE"
        Me.navLanguageSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'navLanguageGlobe
        '
        Me.navLanguageGlobe.BackColor = System.Drawing.Color.Transparent
        Me.navLanguageGlobe.BackgroundImage = My.Resources.contGlobe
        Me.navLanguageGlobe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.navLanguageGlobe.Location = New System.Drawing.Point(2, 5)
        Me.navLanguageGlobe.Name = "navLanguageGlobe"
        Me.navLanguageGlobe.Size = New System.Drawing.Size(10, 10)
        Me.navLanguageGlobe.TabIndex = 1
        Me.navLanguageGlobe.TabStop = False
        '
        'navExit
        '
        Me.navExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.navExit.BackColor = System.Drawing.Color.Transparent
        Me.navExit.BackgroundImage = My.Resources.contExit
        Me.navExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.navExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.navExit.Location = New System.Drawing.Point(997, 23)
        Me.navExit.Name = "navExit"
        Me.navExit.Size = New System.Drawing.Size(20, 20)
        Me.navExit.TabIndex = 4
        Me.navExit.TabStop = False
        '
        'navHide
        '
        Me.navHide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.navHide.BackColor = System.Drawing.Color.Transparent
        Me.navHide.BackgroundImage = My.Resources.contHide
        Me.navHide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.navHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.navHide.Location = New System.Drawing.Point(968, 23)
        Me.navHide.Name = "navHide"
        Me.navHide.Size = New System.Drawing.Size(20, 20)
        Me.navHide.TabIndex = 5
        Me.navHide.TabStop = False
        '
        'mHeader3
        '
        Me.mHeader3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mHeader3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mHeader3.ForeColor = System.Drawing.Color.Black
        Me.mHeader3.Location = New System.Drawing.Point(652, 23)
        Me.mHeader3.Name = "mHeader3"
        Me.mHeader3.Size = New System.Drawing.Size(140, 19)
        Me.mHeader3.TabIndex = 8
        Me.mHeader3.Text = "mHeader3"
        Me.mHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mHeader2
        '
        Me.mHeader2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mHeader2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mHeader2.ForeColor = System.Drawing.Color.Black
        Me.mHeader2.Location = New System.Drawing.Point(506, 24)
        Me.mHeader2.Name = "mHeader2"
        Me.mHeader2.Size = New System.Drawing.Size(140, 19)
        Me.mHeader2.TabIndex = 7
        Me.mHeader2.Text = "mHeader2"
        Me.mHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mHeader1
        '
        Me.mHeader1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mHeader1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mHeader1.ForeColor = System.Drawing.Color.Black
        Me.mHeader1.Location = New System.Drawing.Point(360, 24)
        Me.mHeader1.Name = "mHeader1"
        Me.mHeader1.Size = New System.Drawing.Size(140, 19)
        Me.mHeader1.TabIndex = 6
        Me.mHeader1.Text = "mHeader1"
        Me.mHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'navLogo
        '
        Me.navLogo.BackColor = System.Drawing.Color.Transparent
        Me.navLogo.BackgroundImage = My.Resources.ipflogo
        Me.navLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.navLogo.Location = New System.Drawing.Point(13, 17)
        Me.navLogo.Name = "navLogo"
        Me.navLogo.Size = New System.Drawing.Size(209, 32)
        Me.navLogo.TabIndex = 0
        Me.navLogo.TabStop = False
        '
        'borderTop
        '
        Me.borderTop.BackColor = System.Drawing.Color.Gray
        Me.borderTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.borderTop.Location = New System.Drawing.Point(0, 0)
        Me.borderTop.Name = "borderTop"
        Me.borderTop.Size = New System.Drawing.Size(1033, 1)
        Me.borderTop.TabIndex = 0
        '
        'checkFocus
        '
        Me.checkFocus.Interval = 1
        '
        'dashAnchor
        '
        Me.dashAnchor.BackColor = System.Drawing.Color.Lime
        Me.dashAnchor.Location = New System.Drawing.Point(9, 79)
        Me.dashAnchor.Name = "dashAnchor"
        Me.dashAnchor.Size = New System.Drawing.Size(5, 5)
        Me.dashAnchor.TabIndex = 11
        Me.dashAnchor.Visible = False
        '
        'MousePos
        '
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1033, 550)
        Me.ControlBox = False
        Me.Controls.Add(Me.dashAnchor)
        Me.Controls.Add(Me.navPanel)
        Me.Controls.Add(Me.fooPanel)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.borderRight)
        Me.Controls.Add(Me.borderLeft)
        Me.Controls.Add(Me.borderBot)
        Me.Controls.Add(Me.borderTop)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1033, 550)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1033, 550)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opti-Check Toolbox"
        Me.fooPanel.ResumeLayout(False)
        Me.fooPanel.PerformLayout()
        Me.navPanel.ResumeLayout(False)
        Me.navLanguage.ResumeLayout(False)
        Me.navLanguage.PerformLayout()
        Me.setLanguage.ResumeLayout(False)
        CType(Me.navLanguageArrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navLanguageGlobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navHide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents borderBot As Panel
    Friend WithEvents borderLeft As Panel
    Friend WithEvents borderRight As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents fooPanel As Panel
    Friend WithEvents navPanel As Panel
    Friend WithEvents navLogo As PictureBox
    Friend WithEvents navLanguageGlobe As PictureBox
    Friend WithEvents fooCopyright As Label
    Friend WithEvents navLanguageSelected As Label
    Friend WithEvents navLanguageArrow As PictureBox
    Friend WithEvents navExit As PictureBox
    Friend WithEvents navHide As PictureBox
    Friend WithEvents mHeader1 As Label
    Friend WithEvents mHeader3 As Label
    Friend WithEvents mHeader2 As Label
    Friend WithEvents borderTop As Panel
    Friend WithEvents checkFocus As Timer
    Friend WithEvents dashAnchor As Panel
    Friend WithEvents fooEmail As Label
    Friend WithEvents fooSplit1 As Label
    Friend WithEvents fooVersion As Label
    Friend WithEvents navLanguage As Panel
    Friend WithEvents fooSplit2 As Label
    Friend WithEvents fooHomapge As Label
    Friend WithEvents setLanguage As ContextMenuStrip
    Friend WithEvents DeutschToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MousePos As Timer
    Friend WithEvents ToolTip As ToolTip
End Class
