<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.P8 = New System.Windows.Forms.PictureBox()
        Me.P7 = New System.Windows.Forms.PictureBox()
        Me.P5 = New System.Windows.Forms.PictureBox()
        Me.P6 = New System.Windows.Forms.PictureBox()
        Me.P4 = New System.Windows.Forms.PictureBox()
        Me.P3 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.P1 = New System.Windows.Forms.PictureBox()
        Me.lblCnt = New System.Windows.Forms.Label()
        Me.P9 = New System.Windows.Forms.PictureBox()
        Me.P10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 99)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Feuer frei"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(121, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 86)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.Transparent
        Me.P8.BackgroundImage = CType(resources.GetObject("P8.BackgroundImage"), System.Drawing.Image)
        Me.P8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P8.Location = New System.Drawing.Point(162, 23)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(13, 13)
        Me.P8.TabIndex = 27
        Me.P8.TabStop = False
        Me.P8.Visible = False
        '
        'P7
        '
        Me.P7.BackgroundImage = CType(resources.GetObject("P7.BackgroundImage"), System.Drawing.Image)
        Me.P7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P7.Location = New System.Drawing.Point(139, 65)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(13, 13)
        Me.P7.TabIndex = 26
        Me.P7.TabStop = False
        Me.P7.Visible = False
        '
        'P5
        '
        Me.P5.BackgroundImage = CType(resources.GetObject("P5.BackgroundImage"), System.Drawing.Image)
        Me.P5.Location = New System.Drawing.Point(179, 49)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(13, 13)
        Me.P5.TabIndex = 25
        Me.P5.TabStop = False
        Me.P5.Visible = False
        '
        'P6
        '
        Me.P6.BackgroundImage = CType(resources.GetObject("P6.BackgroundImage"), System.Drawing.Image)
        Me.P6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P6.Location = New System.Drawing.Point(151, 39)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(13, 13)
        Me.P6.TabIndex = 24
        Me.P6.TabStop = False
        Me.P6.Visible = False
        '
        'P4
        '
        Me.P4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P4.Image = CType(resources.GetObject("P4.Image"), System.Drawing.Image)
        Me.P4.Location = New System.Drawing.Point(139, 23)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(13, 13)
        Me.P4.TabIndex = 23
        Me.P4.TabStop = False
        Me.P4.Visible = False
        '
        'P3
        '
        Me.P3.BackgroundImage = CType(resources.GetObject("P3.BackgroundImage"), System.Drawing.Image)
        Me.P3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P3.Location = New System.Drawing.Point(160, 60)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(13, 13)
        Me.P3.TabIndex = 22
        Me.P3.TabStop = False
        Me.P3.Visible = False
        '
        'P2
        '
        Me.P2.BackgroundImage = CType(resources.GetObject("P2.BackgroundImage"), System.Drawing.Image)
        Me.P2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P2.Location = New System.Drawing.Point(135, 49)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(13, 13)
        Me.P2.TabIndex = 21
        Me.P2.TabStop = False
        Me.P2.Visible = False
        '
        'P1
        '
        Me.P1.BackgroundImage = CType(resources.GetObject("P1.BackgroundImage"), System.Drawing.Image)
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P1.Location = New System.Drawing.Point(179, 28)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(13, 13)
        Me.P1.TabIndex = 20
        Me.P1.TabStop = False
        Me.P1.Visible = False
        '
        'lblCnt
        '
        Me.lblCnt.AutoSize = True
        Me.lblCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCnt.Location = New System.Drawing.Point(101, 3)
        Me.lblCnt.Name = "lblCnt"
        Me.lblCnt.Size = New System.Drawing.Size(14, 15)
        Me.lblCnt.TabIndex = 28
        Me.lblCnt.Text = "0"
        '
        'P9
        '
        Me.P9.BackgroundImage = CType(resources.GetObject("P9.BackgroundImage"), System.Drawing.Image)
        Me.P9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P9.Location = New System.Drawing.Point(179, 68)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(13, 13)
        Me.P9.TabIndex = 29
        Me.P9.TabStop = False
        Me.P9.Visible = False
        '
        'P10
        '
        Me.P10.BackgroundImage = CType(resources.GetObject("P10.BackgroundImage"), System.Drawing.Image)
        Me.P10.Location = New System.Drawing.Point(170, 39)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(13, 13)
        Me.P10.TabIndex = 30
        Me.P10.TabStop = False
        Me.P10.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(104, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(156, 109)
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(266, 115)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.lblCnt)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "CREOShooter"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCnt As System.Windows.Forms.Label
    Friend WithEvents P9 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
