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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button_temizle = New System.Windows.Forms.Button()
        Me.Button_tersle = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.KodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MikroPascalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MikroBasicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MikroCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PicBasicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCSCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCSCFlexLcdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssemblerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KarakterlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KucukcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyukcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KucukgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyukgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KucukiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyukiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KucuksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyuksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KucukoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyukoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DereceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArtiEksiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AraclarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DotMatrix8x8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DotMatrix8x16ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlcdKarakterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlcdKodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SayiCeviriciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YediSegmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YardimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HakkindaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(12, 36)
        Me.Button1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(33, 36)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 2
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(54, 36)
        Me.Button3.Margin = New System.Windows.Forms.Padding(1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(20, 20)
        Me.Button3.TabIndex = 3
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(75, 36)
        Me.Button4.Margin = New System.Windows.Forms.Padding(1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(20, 20)
        Me.Button4.TabIndex = 4
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(96, 36)
        Me.Button5.Margin = New System.Windows.Forms.Padding(1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(20, 20)
        Me.Button5.TabIndex = 5
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(12, 57)
        Me.Button6.Margin = New System.Windows.Forms.Padding(1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(20, 20)
        Me.Button6.TabIndex = 6
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(33, 57)
        Me.Button7.Margin = New System.Windows.Forms.Padding(1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(20, 20)
        Me.Button7.TabIndex = 7
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(54, 57)
        Me.Button8.Margin = New System.Windows.Forms.Padding(1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(20, 20)
        Me.Button8.TabIndex = 8
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(75, 57)
        Me.Button9.Margin = New System.Windows.Forms.Padding(1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 20)
        Me.Button9.TabIndex = 9
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(96, 57)
        Me.Button10.Margin = New System.Windows.Forms.Padding(1)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(20, 20)
        Me.Button10.TabIndex = 10
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(12, 78)
        Me.Button11.Margin = New System.Windows.Forms.Padding(1)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(20, 20)
        Me.Button11.TabIndex = 11
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(33, 78)
        Me.Button12.Margin = New System.Windows.Forms.Padding(1)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(20, 20)
        Me.Button12.TabIndex = 12
        Me.Button12.TabStop = False
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(54, 78)
        Me.Button13.Margin = New System.Windows.Forms.Padding(1)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(20, 20)
        Me.Button13.TabIndex = 13
        Me.Button13.TabStop = False
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(75, 78)
        Me.Button14.Margin = New System.Windows.Forms.Padding(1)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(20, 20)
        Me.Button14.TabIndex = 14
        Me.Button14.TabStop = False
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(96, 78)
        Me.Button15.Margin = New System.Windows.Forms.Padding(1)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(20, 20)
        Me.Button15.TabIndex = 15
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(12, 99)
        Me.Button16.Margin = New System.Windows.Forms.Padding(1)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(20, 20)
        Me.Button16.TabIndex = 16
        Me.Button16.TabStop = False
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(33, 99)
        Me.Button17.Margin = New System.Windows.Forms.Padding(1)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(20, 20)
        Me.Button17.TabIndex = 17
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(54, 99)
        Me.Button18.Margin = New System.Windows.Forms.Padding(1)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(20, 20)
        Me.Button18.TabIndex = 18
        Me.Button18.TabStop = False
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(75, 99)
        Me.Button19.Margin = New System.Windows.Forms.Padding(1)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(20, 20)
        Me.Button19.TabIndex = 19
        Me.Button19.TabStop = False
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Location = New System.Drawing.Point(96, 99)
        Me.Button20.Margin = New System.Windows.Forms.Padding(1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(20, 20)
        Me.Button20.TabIndex = 20
        Me.Button20.TabStop = False
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(12, 120)
        Me.Button21.Margin = New System.Windows.Forms.Padding(1)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(20, 20)
        Me.Button21.TabIndex = 21
        Me.Button21.TabStop = False
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(33, 120)
        Me.Button22.Margin = New System.Windows.Forms.Padding(1)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(20, 20)
        Me.Button22.TabIndex = 22
        Me.Button22.TabStop = False
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Location = New System.Drawing.Point(54, 120)
        Me.Button23.Margin = New System.Windows.Forms.Padding(1)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(20, 20)
        Me.Button23.TabIndex = 23
        Me.Button23.TabStop = False
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Location = New System.Drawing.Point(75, 120)
        Me.Button24.Margin = New System.Windows.Forms.Padding(1)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(20, 20)
        Me.Button24.TabIndex = 24
        Me.Button24.TabStop = False
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(96, 120)
        Me.Button25.Margin = New System.Windows.Forms.Padding(1)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(20, 20)
        Me.Button25.TabIndex = 25
        Me.Button25.TabStop = False
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Location = New System.Drawing.Point(12, 141)
        Me.Button26.Margin = New System.Windows.Forms.Padding(1)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(20, 20)
        Me.Button26.TabIndex = 26
        Me.Button26.TabStop = False
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(33, 141)
        Me.Button27.Margin = New System.Windows.Forms.Padding(1)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(20, 20)
        Me.Button27.TabIndex = 27
        Me.Button27.TabStop = False
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(54, 141)
        Me.Button28.Margin = New System.Windows.Forms.Padding(1)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(20, 20)
        Me.Button28.TabIndex = 28
        Me.Button28.TabStop = False
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Location = New System.Drawing.Point(75, 141)
        Me.Button29.Margin = New System.Windows.Forms.Padding(1)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(20, 20)
        Me.Button29.TabIndex = 29
        Me.Button29.TabStop = False
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Location = New System.Drawing.Point(96, 141)
        Me.Button30.Margin = New System.Windows.Forms.Padding(1)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(20, 20)
        Me.Button30.TabIndex = 30
        Me.Button30.TabStop = False
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(12, 162)
        Me.Button31.Margin = New System.Windows.Forms.Padding(1)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(20, 20)
        Me.Button31.TabIndex = 31
        Me.Button31.TabStop = False
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(33, 162)
        Me.Button32.Margin = New System.Windows.Forms.Padding(1)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(20, 20)
        Me.Button32.TabIndex = 32
        Me.Button32.TabStop = False
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(54, 162)
        Me.Button33.Margin = New System.Windows.Forms.Padding(1)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(20, 20)
        Me.Button33.TabIndex = 33
        Me.Button33.TabStop = False
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(75, 162)
        Me.Button34.Margin = New System.Windows.Forms.Padding(1)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(20, 20)
        Me.Button34.TabIndex = 34
        Me.Button34.TabStop = False
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(96, 162)
        Me.Button35.Margin = New System.Windows.Forms.Padding(1)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(20, 20)
        Me.Button35.TabIndex = 35
        Me.Button35.TabStop = False
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Location = New System.Drawing.Point(12, 183)
        Me.Button36.Margin = New System.Windows.Forms.Padding(1)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(20, 20)
        Me.Button36.TabIndex = 36
        Me.Button36.TabStop = False
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(33, 183)
        Me.Button37.Margin = New System.Windows.Forms.Padding(1)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(20, 20)
        Me.Button37.TabIndex = 37
        Me.Button37.TabStop = False
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(54, 183)
        Me.Button38.Margin = New System.Windows.Forms.Padding(1)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(20, 20)
        Me.Button38.TabIndex = 38
        Me.Button38.TabStop = False
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Location = New System.Drawing.Point(75, 183)
        Me.Button39.Margin = New System.Windows.Forms.Padding(1)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(20, 20)
        Me.Button39.TabIndex = 39
        Me.Button39.TabStop = False
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Location = New System.Drawing.Point(96, 183)
        Me.Button40.Margin = New System.Windows.Forms.Padding(1)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(20, 20)
        Me.Button40.TabIndex = 40
        Me.Button40.TabStop = False
        Me.Button40.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(135, 36)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 34)
        Me.PictureBox2.TabIndex = 41
        Me.PictureBox2.TabStop = False
        '
        'Button_temizle
        '
        Me.Button_temizle.Location = New System.Drawing.Point(12, 209)
        Me.Button_temizle.Name = "Button_temizle"
        Me.Button_temizle.Size = New System.Drawing.Size(104, 23)
        Me.Button_temizle.TabIndex = 42
        Me.Button_temizle.Text = "Temizle"
        Me.Button_temizle.UseVisualStyleBackColor = True
        '
        'Button_tersle
        '
        Me.Button_tersle.Location = New System.Drawing.Point(12, 238)
        Me.Button_tersle.Name = "Button_tersle"
        Me.Button_tersle.Size = New System.Drawing.Size(104, 23)
        Me.Button_tersle.TabIndex = 43
        Me.Button_tersle.Text = "Tersle"
        Me.Button_tersle.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KodToolStripMenuItem, Me.KarakterlerToolStripMenuItem, Me.AraclarToolStripMenuItem, Me.YardimToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(330, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'KodToolStripMenuItem
        '
        Me.KodToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MikroPascalToolStripMenuItem, Me.MikroBasicToolStripMenuItem, Me.MikroCToolStripMenuItem, Me.PicBasicToolStripMenuItem, Me.CCSCToolStripMenuItem, Me.CCSCFlexLcdToolStripMenuItem, Me.AssemblerToolStripMenuItem})
        Me.KodToolStripMenuItem.Name = "KodToolStripMenuItem"
        Me.KodToolStripMenuItem.Text = "Kod Üret"
        '
        'MikroPascalToolStripMenuItem
        '
        Me.MikroPascalToolStripMenuItem.Name = "MikroPascalToolStripMenuItem"
        Me.MikroPascalToolStripMenuItem.Text = "MikroPascal"
        '
        'MikroBasicToolStripMenuItem
        '
        Me.MikroBasicToolStripMenuItem.Name = "MikroBasicToolStripMenuItem"
        Me.MikroBasicToolStripMenuItem.Text = "MikroBasic"
        '
        'MikroCToolStripMenuItem
        '
        Me.MikroCToolStripMenuItem.Name = "MikroCToolStripMenuItem"
        Me.MikroCToolStripMenuItem.Text = "MikroC"
        '
        'PicBasicToolStripMenuItem
        '
        Me.PicBasicToolStripMenuItem.Name = "PicBasicToolStripMenuItem"
        Me.PicBasicToolStripMenuItem.Text = "PicBasic"
        '
        'CCSCToolStripMenuItem
        '
        Me.CCSCToolStripMenuItem.Name = "CCSCToolStripMenuItem"
        Me.CCSCToolStripMenuItem.Text = "CCS C"
        '
        'CCSCFlexLcdToolStripMenuItem
        '
        Me.CCSCFlexLcdToolStripMenuItem.Name = "CCSCFlexLcdToolStripMenuItem"
        Me.CCSCFlexLcdToolStripMenuItem.Text = "CCS C Flex LCD Sürücüsü"
        '
        'AssemblerToolStripMenuItem
        '
        Me.AssemblerToolStripMenuItem.Name = "AssemblerToolStripMenuItem"
        Me.AssemblerToolStripMenuItem.Text = "Assembler"
        '
        'KarakterlerToolStripMenuItem
        '
        Me.KarakterlerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KucukcToolStripMenuItem, Me.BuyukcToolStripMenuItem, Me.KucukgToolStripMenuItem, Me.BuyukgToolStripMenuItem, Me.KucukiToolStripMenuItem, Me.BuyukiToolStripMenuItem, Me.KucuksToolStripMenuItem, Me.BuyuksToolStripMenuItem, Me.KucukoToolStripMenuItem, Me.BuyukoToolStripMenuItem, Me.DereceToolStripMenuItem, Me.ArtiEksiToolStripMenuItem})
        Me.KarakterlerToolStripMenuItem.Name = "KarakterlerToolStripMenuItem"
        Me.KarakterlerToolStripMenuItem.Text = "Karakterler"
        '
        'KucukcToolStripMenuItem
        '
        Me.KucukcToolStripMenuItem.Name = "KucukcToolStripMenuItem"
        Me.KucukcToolStripMenuItem.Text = "ç"
        '
        'BuyukcToolStripMenuItem
        '
        Me.BuyukcToolStripMenuItem.Name = "BuyukcToolStripMenuItem"
        Me.BuyukcToolStripMenuItem.Text = "Ç"
        '
        'KucukgToolStripMenuItem
        '
        Me.KucukgToolStripMenuItem.Name = "KucukgToolStripMenuItem"
        Me.KucukgToolStripMenuItem.Text = "ğ"
        '
        'BuyukgToolStripMenuItem
        '
        Me.BuyukgToolStripMenuItem.Name = "BuyukgToolStripMenuItem"
        Me.BuyukgToolStripMenuItem.Text = "Ğ"
        '
        'KucukiToolStripMenuItem
        '
        Me.KucukiToolStripMenuItem.Name = "KucukiToolStripMenuItem"
        Me.KucukiToolStripMenuItem.Text = "ı"
        '
        'BuyukiToolStripMenuItem
        '
        Me.BuyukiToolStripMenuItem.Name = "BuyukiToolStripMenuItem"
        Me.BuyukiToolStripMenuItem.Text = "İ"
        '
        'KucuksToolStripMenuItem
        '
        Me.KucuksToolStripMenuItem.Name = "KucuksToolStripMenuItem"
        Me.KucuksToolStripMenuItem.Text = "ş"
        '
        'BuyuksToolStripMenuItem
        '
        Me.BuyuksToolStripMenuItem.Name = "BuyuksToolStripMenuItem"
        Me.BuyuksToolStripMenuItem.Text = "Ş"
        '
        'KucukoToolStripMenuItem
        '
        Me.KucukoToolStripMenuItem.Name = "KucukoToolStripMenuItem"
        Me.KucukoToolStripMenuItem.Text = "ö"
        '
        'BuyukoToolStripMenuItem
        '
        Me.BuyukoToolStripMenuItem.Name = "BuyukoToolStripMenuItem"
        Me.BuyukoToolStripMenuItem.Text = "Ö"
        '
        'DereceToolStripMenuItem
        '
        Me.DereceToolStripMenuItem.Name = "DereceToolStripMenuItem"
        Me.DereceToolStripMenuItem.Text = "°"
        '
        'ArtiEksiToolStripMenuItem
        '
        Me.ArtiEksiToolStripMenuItem.Name = "ArtiEksiToolStripMenuItem"
        Me.ArtiEksiToolStripMenuItem.Text = "±"
        '
        'AraclarToolStripMenuItem
        '
        Me.AraclarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DotMatrix8x8ToolStripMenuItem, Me.DotMatrix8x16ToolStripMenuItem, Me.GlcdKarakterToolStripMenuItem, Me.GlcdKodToolStripMenuItem, Me.SayiCeviriciToolStripMenuItem, Me.YediSegmentToolStripMenuItem})
        Me.AraclarToolStripMenuItem.Name = "AraclarToolStripMenuItem"
        Me.AraclarToolStripMenuItem.Text = "Araçlar"
        '
        'DotMatrix8x8ToolStripMenuItem
        '
        Me.DotMatrix8x8ToolStripMenuItem.Name = "DotMatrix8x8ToolStripMenuItem"
        Me.DotMatrix8x8ToolStripMenuItem.Text = "8x8 DotMatrix KarakterMatik"
        '
        'DotMatrix8x16ToolStripMenuItem
        '
        Me.DotMatrix8x16ToolStripMenuItem.Name = "DotMatrix8x16ToolStripMenuItem"
        Me.DotMatrix8x16ToolStripMenuItem.Text = "8x16 DotMatrix KarakterMatik"
        '
        'GlcdKarakterToolStripMenuItem
        '
        Me.GlcdKarakterToolStripMenuItem.Name = "GlcdKarakterToolStripMenuItem"
        Me.GlcdKarakterToolStripMenuItem.Text = "GLCD 5x7 KarakterMatik"
        '
        'GlcdKodToolStripMenuItem
        '
        Me.GlcdKodToolStripMenuItem.Name = "GlcdKodToolStripMenuItem"
        Me.GlcdKodToolStripMenuItem.Text = "CCS C GLCD Kod Üreteci"
        '
        'SayiCeviriciToolStripMenuItem
        '
        Me.SayiCeviriciToolStripMenuItem.Name = "SayiCeviriciToolStripMenuItem"
        Me.SayiCeviriciToolStripMenuItem.Text = "Sayı Tabanı Çevirici"
        '
        'YediSegmentToolStripMenuItem
        '
        Me.YediSegmentToolStripMenuItem.Name = "YediSegmentToolStripMenuItem"
        Me.YediSegmentToolStripMenuItem.Text = "7 Segment KarakterMatik"
        '
        'YardimToolStripMenuItem
        '
        Me.YardimToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HakkindaToolStripMenuItem})
        Me.YardimToolStripMenuItem.Name = "YardimToolStripMenuItem"
        Me.YardimToolStripMenuItem.Text = "Yardım"
        '
        'HakkindaToolStripMenuItem
        '
        Me.HakkindaToolStripMenuItem.Name = "HakkindaToolStripMenuItem"
        Me.HakkindaToolStripMenuItem.Text = "LCD KarakterMatik Hakkında"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 270)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button_temizle)
        Me.Controls.Add(Me.Button_tersle)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LCD KarakterMatik - RALNEZO"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_temizle As System.Windows.Forms.Button
    Friend WithEvents Button_tersle As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents KodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MikroPascalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MikroBasicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MikroCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PicBasicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCSCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCSCFlexLcdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssemblerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KarakterlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KucukcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyukcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KucukgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyukgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KucukiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyukiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KucuksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyuksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KucukoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyukoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DereceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArtiEksiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AraclarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotMatrix8x8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DotMatrix8x16ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlcdKarakterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlcdKodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SayiCeviriciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YediSegmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YardimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HakkindaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
