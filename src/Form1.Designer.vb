<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_Load = New System.Windows.Forms.Button()
        Me.btn_SaveFlop = New System.Windows.Forms.Button()
        Me.btn_SaveFlip = New System.Windows.Forms.Button()
        Me.btn_SaveFlipFlop = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pic_PleaseWait = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pic_FlipFlop = New System.Windows.Forms.PictureBox()
        Me.pic_Flip = New System.Windows.Forms.PictureBox()
        Me.pic_Flop = New System.Windows.Forms.PictureBox()
        Me.pic_SourceImage = New System.Windows.Forms.PictureBox()
        Me.btn_Exit = New System.Windows.Forms.Button()
        CType(Me.pic_PleaseWait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_FlipFlop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Flip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Flop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_SourceImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(267, -4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(254, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FLIP-FLOPPER"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(204, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Original"
        '
        'btn_Load
        '
        Me.btn_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Load.Location = New System.Drawing.Point(86, 52)
        Me.btn_Load.Name = "btn_Load"
        Me.btn_Load.Size = New System.Drawing.Size(77, 22)
        Me.btn_Load.TabIndex = 6
        Me.btn_Load.Text = "LOAD"
        Me.btn_Load.UseVisualStyleBackColor = True
        '
        'btn_SaveFlop
        '
        Me.btn_SaveFlop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveFlop.ForeColor = System.Drawing.Color.Green
        Me.btn_SaveFlop.Location = New System.Drawing.Point(614, 51)
        Me.btn_SaveFlop.Name = "btn_SaveFlop"
        Me.btn_SaveFlop.Size = New System.Drawing.Size(77, 22)
        Me.btn_SaveFlop.TabIndex = 7
        Me.btn_SaveFlop.Text = "SAVE"
        Me.btn_SaveFlop.UseVisualStyleBackColor = True
        '
        'btn_SaveFlip
        '
        Me.btn_SaveFlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveFlip.ForeColor = System.Drawing.Color.Green
        Me.btn_SaveFlip.Location = New System.Drawing.Point(84, 482)
        Me.btn_SaveFlip.Name = "btn_SaveFlip"
        Me.btn_SaveFlip.Size = New System.Drawing.Size(77, 22)
        Me.btn_SaveFlip.TabIndex = 8
        Me.btn_SaveFlip.Text = "SAVE"
        Me.btn_SaveFlip.UseVisualStyleBackColor = True
        '
        'btn_SaveFlipFlop
        '
        Me.btn_SaveFlipFlop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveFlipFlop.ForeColor = System.Drawing.Color.Green
        Me.btn_SaveFlipFlop.Location = New System.Drawing.Point(614, 483)
        Me.btn_SaveFlipFlop.Name = "btn_SaveFlipFlop"
        Me.btn_SaveFlipFlop.Size = New System.Drawing.Size(77, 22)
        Me.btn_SaveFlipFlop.TabIndex = 9
        Me.btn_SaveFlipFlop.Text = "SAVE"
        Me.btn_SaveFlipFlop.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(506, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Flopped"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(211, 482)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Flipped"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(498, 482)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Flip-Flopped"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 544)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "All Rights Reserved."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(615, 544)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 16)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "www.PRINODOR.com"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 529)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Copyright (c) 2011, PelviTor."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(254, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(273, 25)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Quick Image Manipulator"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(274, 520)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(212, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "SINGLE-USER LICENSE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(266, 542)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(227, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "*  Licensed for use by Original Purchaser only *"
        '
        'pic_PleaseWait
        '
        Me.pic_PleaseWait.InitialImage = My.Resources.Resources.PleaseWait
        Me.pic_PleaseWait.Location = New System.Drawing.Point(722, 316)
        Me.pic_PleaseWait.Name = "pic_PleaseWait"
        Me.pic_PleaseWait.Size = New System.Drawing.Size(26, 28)
        Me.pic_PleaseWait.TabIndex = 21
        Me.pic_PleaseWait.TabStop = False
        Me.pic_PleaseWait.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Prinodor_Logo
        Me.PictureBox1.Location = New System.Drawing.Point(647, 522)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'pic_FlipFlop
        '
        Me.pic_FlipFlop.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_FlipFlop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_FlipFlop.Location = New System.Drawing.Point(391, 281)
        Me.pic_FlipFlop.Name = "pic_FlipFlop"
        Me.pic_FlipFlop.Size = New System.Drawing.Size(300, 200)
        Me.pic_FlipFlop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_FlipFlop.TabIndex = 4
        Me.pic_FlipFlop.TabStop = False
        '
        'pic_Flip
        '
        Me.pic_Flip.BackColor = System.Drawing.Color.Silver
        Me.pic_Flip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Flip.Location = New System.Drawing.Point(85, 281)
        Me.pic_Flip.Name = "pic_Flip"
        Me.pic_Flip.Size = New System.Drawing.Size(300, 200)
        Me.pic_Flip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Flip.TabIndex = 3
        Me.pic_Flip.TabStop = False
        '
        'pic_Flop
        '
        Me.pic_Flop.BackColor = System.Drawing.Color.Silver
        Me.pic_Flop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Flop.Location = New System.Drawing.Point(391, 75)
        Me.pic_Flop.Name = "pic_Flop"
        Me.pic_Flop.Size = New System.Drawing.Size(300, 200)
        Me.pic_Flop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Flop.TabIndex = 2
        Me.pic_Flop.TabStop = False
        '
        'pic_SourceImage
        '
        Me.pic_SourceImage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_SourceImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_SourceImage.Image = My.Resources.Resources.DefaultImage
        Me.pic_SourceImage.Location = New System.Drawing.Point(85, 75)
        Me.pic_SourceImage.Name = "pic_SourceImage"
        Me.pic_SourceImage.Size = New System.Drawing.Size(300, 200)
        Me.pic_SourceImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pic_SourceImage.TabIndex = 1
        Me.pic_SourceImage.TabStop = False
        '
        'btn_Exit
        '
        Me.btn_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_Exit.Location = New System.Drawing.Point(363, 492)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(50, 25)
        Me.btn_Exit.TabIndex = 22
        Me.btn_Exit.Text = "EXIT"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btn_Exit)
        Me.Controls.Add(Me.pic_PleaseWait)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_SaveFlipFlop)
        Me.Controls.Add(Me.btn_SaveFlip)
        Me.Controls.Add(Me.btn_SaveFlop)
        Me.Controls.Add(Me.btn_Load)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pic_FlipFlop)
        Me.Controls.Add(Me.pic_Flip)
        Me.Controls.Add(Me.pic_Flop)
        Me.Controls.Add(Me.pic_SourceImage)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Flip-Flopper"
        CType(Me.pic_PleaseWait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_FlipFlop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Flip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Flop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_SourceImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pic_SourceImage As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Flop As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Flip As System.Windows.Forms.PictureBox
    Friend WithEvents pic_FlipFlop As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_Load As System.Windows.Forms.Button
    Friend WithEvents btn_SaveFlop As System.Windows.Forms.Button
    Friend WithEvents btn_SaveFlip As System.Windows.Forms.Button
    Friend WithEvents btn_SaveFlipFlop As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pic_PleaseWait As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Exit As System.Windows.Forms.Button

End Class
