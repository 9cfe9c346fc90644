<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Camera
    Inherits System.Windows.Forms.UserControl

    'Das UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cHeader = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cProduct3 = New System.Windows.Forms.Label()
        Me.cTextFat7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cProduct2 = New System.Windows.Forms.Label()
        Me.cTextFat6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cProduct1 = New System.Windows.Forms.Label()
        Me.cTextFat5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.cCalculated5 = New System.Windows.Forms.Label()
        Me.cCalculated4 = New System.Windows.Forms.Label()
        Me.cTextFat4 = New System.Windows.Forms.Label()
        Me.cCalculated3 = New System.Windows.Forms.Label()
        Me.cTextFat3 = New System.Windows.Forms.Label()
        Me.cCalculated2 = New System.Windows.Forms.Label()
        Me.cTextFat2 = New System.Windows.Forms.Label()
        Me.cCalculated1 = New System.Windows.Forms.Label()
        Me.cTextFat1 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cCalculated1a = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cHeader
        '
        Me.cHeader.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cHeader.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cHeader.Location = New System.Drawing.Point(4, 2)
        Me.cHeader.Name = "cHeader"
        Me.cHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cHeader.Size = New System.Drawing.Size(134, 24)
        Me.cHeader.TabIndex = 15
        Me.cHeader.Text = "      cHeader"
        Me.cHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Panel1.Controls.Add(Me.cCalculated1a)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.cCalculated5)
        Me.Panel1.Controls.Add(Me.cCalculated4)
        Me.Panel1.Controls.Add(Me.cTextFat4)
        Me.Panel1.Controls.Add(Me.cCalculated3)
        Me.Panel1.Controls.Add(Me.cTextFat3)
        Me.Panel1.Controls.Add(Me.cCalculated2)
        Me.Panel1.Controls.Add(Me.cTextFat2)
        Me.Panel1.Controls.Add(Me.cCalculated1)
        Me.Panel1.Controls.Add(Me.cTextFat1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 389)
        Me.Panel1.TabIndex = 16
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox5.Location = New System.Drawing.Point(8, 1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox5.TabIndex = 39
        Me.PictureBox5.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 275)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(153, 114)
        Me.Panel2.TabIndex = 38
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cProduct3)
        Me.Panel3.Controls.Add(Me.cTextFat7)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 83)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 30)
        Me.Panel3.TabIndex = 39
        '
        'cProduct3
        '
        Me.cProduct3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cProduct3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.cProduct3.Location = New System.Drawing.Point(8, 15)
        Me.cProduct3.Name = "cProduct3"
        Me.cProduct3.Size = New System.Drawing.Size(130, 14)
        Me.cProduct3.TabIndex = 33
        Me.cProduct3.Text = "cProduct3"
        Me.cProduct3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat7
        '
        Me.cTextFat7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat7.Location = New System.Drawing.Point(8, 1)
        Me.cTextFat7.Name = "cTextFat7"
        Me.cTextFat7.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat7.TabIndex = 32
        Me.cTextFat7.Text = "cTextFat7"
        Me.cTextFat7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.cProduct2)
        Me.Panel4.Controls.Add(Me.cTextFat6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 49)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(153, 34)
        Me.Panel4.TabIndex = 40
        '
        'cProduct2
        '
        Me.cProduct2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cProduct2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.cProduct2.Location = New System.Drawing.Point(8, 17)
        Me.cProduct2.Name = "cProduct2"
        Me.cProduct2.Size = New System.Drawing.Size(130, 14)
        Me.cProduct2.TabIndex = 33
        Me.cProduct2.Text = "cProduct2"
        Me.cProduct2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat6
        '
        Me.cTextFat6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat6.Location = New System.Drawing.Point(8, 3)
        Me.cTextFat6.Name = "cTextFat6"
        Me.cTextFat6.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat6.TabIndex = 32
        Me.cTextFat6.Text = "cTextFat6"
        Me.cTextFat6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cProduct1)
        Me.Panel6.Controls.Add(Me.cTextFat5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 19)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(153, 30)
        Me.Panel6.TabIndex = 41
        '
        'cProduct1
        '
        Me.cProduct1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cProduct1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.cProduct1.Location = New System.Drawing.Point(8, 16)
        Me.cProduct1.Name = "cProduct1"
        Me.cProduct1.Size = New System.Drawing.Size(130, 14)
        Me.cProduct1.TabIndex = 29
        Me.cProduct1.Text = "cProduct1"
        Me.cProduct1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat5
        '
        Me.cTextFat5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat5.Location = New System.Drawing.Point(8, 2)
        Me.cTextFat5.Name = "cTextFat5"
        Me.cTextFat5.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat5.TabIndex = 28
        Me.cTextFat5.Text = "cTextFat5"
        Me.cTextFat5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(153, 19)
        Me.Panel5.TabIndex = 42
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox2.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox3.Location = New System.Drawing.Point(8, -7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox3.TabIndex = 37
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox1.Location = New System.Drawing.Point(8, 195)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox8.Location = New System.Drawing.Point(8, 70)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox8.TabIndex = 34
        Me.PictureBox8.TabStop = False
        '
        'cCalculated5
        '
        Me.cCalculated5.Location = New System.Drawing.Point(8, 245)
        Me.cCalculated5.Name = "cCalculated5"
        Me.cCalculated5.Size = New System.Drawing.Size(130, 14)
        Me.cCalculated5.TabIndex = 27
        Me.cCalculated5.Text = "cCalculated5"
        Me.cCalculated5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cCalculated4
        '
        Me.cCalculated4.Location = New System.Drawing.Point(8, 231)
        Me.cCalculated4.Name = "cCalculated4"
        Me.cCalculated4.Size = New System.Drawing.Size(130, 14)
        Me.cCalculated4.TabIndex = 26
        Me.cCalculated4.Text = "cCalculated4"
        Me.cCalculated4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat4
        '
        Me.cTextFat4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat4.Location = New System.Drawing.Point(8, 217)
        Me.cTextFat4.Name = "cTextFat4"
        Me.cTextFat4.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat4.TabIndex = 25
        Me.cTextFat4.Text = "cTextFat4"
        Me.cTextFat4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cCalculated3
        '
        Me.cCalculated3.Location = New System.Drawing.Point(8, 157)
        Me.cCalculated3.Name = "cCalculated3"
        Me.cCalculated3.Size = New System.Drawing.Size(130, 14)
        Me.cCalculated3.TabIndex = 24
        Me.cCalculated3.Text = "cCalculated3"
        Me.cCalculated3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat3
        '
        Me.cTextFat3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat3.Location = New System.Drawing.Point(8, 143)
        Me.cTextFat3.Name = "cTextFat3"
        Me.cTextFat3.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat3.TabIndex = 23
        Me.cTextFat3.Text = "cTextFat3"
        Me.cTextFat3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cCalculated2
        '
        Me.cCalculated2.Location = New System.Drawing.Point(8, 115)
        Me.cCalculated2.Name = "cCalculated2"
        Me.cCalculated2.Size = New System.Drawing.Size(130, 14)
        Me.cCalculated2.TabIndex = 22
        Me.cCalculated2.Text = "cCalculated2"
        Me.cCalculated2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat2
        '
        Me.cTextFat2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat2.Location = New System.Drawing.Point(8, 101)
        Me.cTextFat2.Name = "cTextFat2"
        Me.cTextFat2.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat2.TabIndex = 21
        Me.cTextFat2.Text = "cTextFat2"
        Me.cTextFat2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cCalculated1
        '
        Me.cCalculated1.Location = New System.Drawing.Point(8, 35)
        Me.cCalculated1.Name = "cCalculated1"
        Me.cCalculated1.Size = New System.Drawing.Size(130, 14)
        Me.cCalculated1.TabIndex = 20
        Me.cCalculated1.Text = "cCalculated1"
        Me.cCalculated1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTextFat1
        '
        Me.cTextFat1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTextFat1.Location = New System.Drawing.Point(8, 21)
        Me.cTextFat1.Name = "cTextFat1"
        Me.cTextFat1.Size = New System.Drawing.Size(130, 14)
        Me.cTextFat1.TabIndex = 19
        Me.cTextFat1.Text = "cTextFat1"
        Me.cTextFat1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PictureBox4.Location = New System.Drawing.Point(152, -7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 422)
        Me.PictureBox4.TabIndex = 38
        Me.PictureBox4.TabStop = False
        '
        'cCalculated1a
        '
        Me.cCalculated1a.Location = New System.Drawing.Point(8, 49)
        Me.cCalculated1a.Name = "cCalculated1a"
        Me.cCalculated1a.Size = New System.Drawing.Size(130, 14)
        Me.cCalculated1a.TabIndex = 40
        Me.cCalculated1a.Text = "cCalculated1a"
        Me.cCalculated1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Camera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cHeader)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(153, 408)
        Me.MinimumSize = New System.Drawing.Size(153, 418)
        Me.Name = "Camera"
        Me.Size = New System.Drawing.Size(153, 418)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cHeader As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cTextFat1 As Label
    Friend WithEvents cCalculated1 As Label
    Friend WithEvents cCalculated3 As Label
    Friend WithEvents cTextFat3 As Label
    Friend WithEvents cCalculated2 As Label
    Friend WithEvents cTextFat2 As Label
    Friend WithEvents cCalculated5 As Label
    Friend WithEvents cCalculated4 As Label
    Friend WithEvents cTextFat4 As Label
    Friend WithEvents cProduct3 As Label
    Friend WithEvents cTextFat7 As Label
    Friend WithEvents cProduct1 As Label
    Friend WithEvents cTextFat5 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents cProduct2 As Label
    Friend WithEvents cTextFat6 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents cCalculated1a As Label
End Class
