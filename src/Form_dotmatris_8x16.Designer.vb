Partial Class Form_dotmatris_8x16
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.bir0 = New System.Windows.Forms.Button
        Me.iki0 = New System.Windows.Forms.Button
        Me.uc0 = New System.Windows.Forms.Button
        Me.dort0 = New System.Windows.Forms.Button
        Me.bes0 = New System.Windows.Forms.Button
        Me.alti0 = New System.Windows.Forms.Button
        Me.yedi0 = New System.Windows.Forms.Button
        Me.sekiz0 = New System.Windows.Forms.Button
        Me.dokuz0 = New System.Windows.Forms.Button
        Me.on0 = New System.Windows.Forms.Button
        Me.onbir0 = New System.Windows.Forms.Button
        Me.oniki0 = New System.Windows.Forms.Button
        Me.onuc0 = New System.Windows.Forms.Button
        Me.ondort0 = New System.Windows.Forms.Button
        Me.onbes0 = New System.Windows.Forms.Button
        Me.onalti0 = New System.Windows.Forms.Button
        Me.onalti2 = New System.Windows.Forms.Button
        Me.onbes2 = New System.Windows.Forms.Button
        Me.ondort2 = New System.Windows.Forms.Button
        Me.onuc2 = New System.Windows.Forms.Button
        Me.oniki2 = New System.Windows.Forms.Button
        Me.onbir2 = New System.Windows.Forms.Button
        Me.on2 = New System.Windows.Forms.Button
        Me.dokuz2 = New System.Windows.Forms.Button
        Me.sekiz2 = New System.Windows.Forms.Button
        Me.yedi2 = New System.Windows.Forms.Button
        Me.alti2 = New System.Windows.Forms.Button
        Me.bes2 = New System.Windows.Forms.Button
        Me.dort2 = New System.Windows.Forms.Button
        Me.uc2 = New System.Windows.Forms.Button
        Me.iki2 = New System.Windows.Forms.Button
        Me.bir2 = New System.Windows.Forms.Button
        Me.onalti8 = New System.Windows.Forms.Button
        Me.onbes8 = New System.Windows.Forms.Button
        Me.ondort8 = New System.Windows.Forms.Button
        Me.onuc8 = New System.Windows.Forms.Button
        Me.oniki8 = New System.Windows.Forms.Button
        Me.onbir8 = New System.Windows.Forms.Button
        Me.on8 = New System.Windows.Forms.Button
        Me.dokuz8 = New System.Windows.Forms.Button
        Me.sekiz8 = New System.Windows.Forms.Button
        Me.yedi8 = New System.Windows.Forms.Button
        Me.alti8 = New System.Windows.Forms.Button
        Me.bes8 = New System.Windows.Forms.Button
        Me.dort8 = New System.Windows.Forms.Button
        Me.uc8 = New System.Windows.Forms.Button
        Me.iki8 = New System.Windows.Forms.Button
        Me.bir8 = New System.Windows.Forms.Button
        Me.onalti4 = New System.Windows.Forms.Button
        Me.onbes4 = New System.Windows.Forms.Button
        Me.ondort4 = New System.Windows.Forms.Button
        Me.onuc4 = New System.Windows.Forms.Button
        Me.oniki4 = New System.Windows.Forms.Button
        Me.onbir4 = New System.Windows.Forms.Button
        Me.on4 = New System.Windows.Forms.Button
        Me.dokuz4 = New System.Windows.Forms.Button
        Me.sekiz4 = New System.Windows.Forms.Button
        Me.yedi4 = New System.Windows.Forms.Button
        Me.alti4 = New System.Windows.Forms.Button
        Me.bes4 = New System.Windows.Forms.Button
        Me.dort4 = New System.Windows.Forms.Button
        Me.uc4 = New System.Windows.Forms.Button
        Me.iki4 = New System.Windows.Forms.Button
        Me.bir4 = New System.Windows.Forms.Button
        Me.onalti128 = New System.Windows.Forms.Button
        Me.onbes128 = New System.Windows.Forms.Button
        Me.ondort128 = New System.Windows.Forms.Button
        Me.onuc128 = New System.Windows.Forms.Button
        Me.oniki128 = New System.Windows.Forms.Button
        Me.onbir128 = New System.Windows.Forms.Button
        Me.on128 = New System.Windows.Forms.Button
        Me.dokuz128 = New System.Windows.Forms.Button
        Me.sekiz128 = New System.Windows.Forms.Button
        Me.yedi128 = New System.Windows.Forms.Button
        Me.alti128 = New System.Windows.Forms.Button
        Me.bes128 = New System.Windows.Forms.Button
        Me.dort128 = New System.Windows.Forms.Button
        Me.uc128 = New System.Windows.Forms.Button
        Me.iki128 = New System.Windows.Forms.Button
        Me.bir128 = New System.Windows.Forms.Button
        Me.onalti64 = New System.Windows.Forms.Button
        Me.onbes64 = New System.Windows.Forms.Button
        Me.ondort64 = New System.Windows.Forms.Button
        Me.onuc64 = New System.Windows.Forms.Button
        Me.oniki64 = New System.Windows.Forms.Button
        Me.onbir64 = New System.Windows.Forms.Button
        Me.on64 = New System.Windows.Forms.Button
        Me.dokuz64 = New System.Windows.Forms.Button
        Me.sekiz64 = New System.Windows.Forms.Button
        Me.yedi64 = New System.Windows.Forms.Button
        Me.alti64 = New System.Windows.Forms.Button
        Me.bes64 = New System.Windows.Forms.Button
        Me.dort64 = New System.Windows.Forms.Button
        Me.uc64 = New System.Windows.Forms.Button
        Me.iki64 = New System.Windows.Forms.Button
        Me.bir64 = New System.Windows.Forms.Button
        Me.onalti32 = New System.Windows.Forms.Button
        Me.onbes32 = New System.Windows.Forms.Button
        Me.ondort32 = New System.Windows.Forms.Button
        Me.onuc32 = New System.Windows.Forms.Button
        Me.oniki32 = New System.Windows.Forms.Button
        Me.onbir32 = New System.Windows.Forms.Button
        Me.on32 = New System.Windows.Forms.Button
        Me.dokuz32 = New System.Windows.Forms.Button
        Me.sekiz32 = New System.Windows.Forms.Button
        Me.yedi32 = New System.Windows.Forms.Button
        Me.alti32 = New System.Windows.Forms.Button
        Me.bes32 = New System.Windows.Forms.Button
        Me.dort32 = New System.Windows.Forms.Button
        Me.uc32 = New System.Windows.Forms.Button
        Me.iki32 = New System.Windows.Forms.Button
        Me.bir32 = New System.Windows.Forms.Button
        Me.onalti16 = New System.Windows.Forms.Button
        Me.onbes16 = New System.Windows.Forms.Button
        Me.ondort16 = New System.Windows.Forms.Button
        Me.onuc16 = New System.Windows.Forms.Button
        Me.oniki16 = New System.Windows.Forms.Button
        Me.onbir16 = New System.Windows.Forms.Button
        Me.on16 = New System.Windows.Forms.Button
        Me.dokuz16 = New System.Windows.Forms.Button
        Me.sekiz16 = New System.Windows.Forms.Button
        Me.yedi16 = New System.Windows.Forms.Button
        Me.alti16 = New System.Windows.Forms.Button
        Me.bes16 = New System.Windows.Forms.Button
        Me.dort16 = New System.Windows.Forms.Button
        Me.uc16 = New System.Windows.Forms.Button
        Me.iki16 = New System.Windows.Forms.Button
        Me.bir16 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_8x16_hex = New System.Windows.Forms.TextBox
        Me.TextBox_8x16_dec = New System.Windows.Forms.TextBox
        Me.butontersle_8x16 = New System.Windows.Forms.Button
        Me.butonkarart_8x16 = New System.Windows.Forms.Button
        Me.butontemizle_8x16 = New System.Windows.Forms.Button
        Me.Button_decimal_kopyala = New System.Windows.Forms.Button
        Me.Button_hex_kopyala = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.BilgiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'bir0
        Me.bir0.BackColor = System.Drawing.Color.Black
        Me.bir0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir0.Location = New System.Drawing.Point(19, 46)
        Me.bir0.Margin = New System.Windows.Forms.Padding(0)
        Me.bir0.Name = "bir0"
        Me.bir0.Size = New System.Drawing.Size(15, 15)
        Me.bir0.TabIndex = 1
        Me.bir0.TabStop = False
        Me.bir0.UseVisualStyleBackColor = False
        'iki0
        Me.iki0.BackColor = System.Drawing.Color.Black
        Me.iki0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki0.Location = New System.Drawing.Point(34, 46)
        Me.iki0.Margin = New System.Windows.Forms.Padding(0)
        Me.iki0.Name = "iki0"
        Me.iki0.Size = New System.Drawing.Size(15, 15)
        Me.iki0.TabIndex = 2
        Me.iki0.TabStop = False
        Me.iki0.UseVisualStyleBackColor = False
        'uc0
        Me.uc0.BackColor = System.Drawing.Color.Black
        Me.uc0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc0.Location = New System.Drawing.Point(49, 46)
        Me.uc0.Margin = New System.Windows.Forms.Padding(0)
        Me.uc0.Name = "uc0"
        Me.uc0.Size = New System.Drawing.Size(15, 15)
        Me.uc0.TabIndex = 3
        Me.uc0.TabStop = False
        Me.uc0.UseVisualStyleBackColor = False
        'dort0
        Me.dort0.BackColor = System.Drawing.Color.Black
        Me.dort0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort0.Location = New System.Drawing.Point(64, 46)
        Me.dort0.Margin = New System.Windows.Forms.Padding(0)
        Me.dort0.Name = "dort0"
        Me.dort0.Size = New System.Drawing.Size(15, 15)
        Me.dort0.TabIndex = 4
        Me.dort0.TabStop = False
        Me.dort0.UseVisualStyleBackColor = False
        'bes0
        Me.bes0.BackColor = System.Drawing.Color.Black
        Me.bes0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes0.Location = New System.Drawing.Point(79, 46)
        Me.bes0.Margin = New System.Windows.Forms.Padding(0)
        Me.bes0.Name = "bes0"
        Me.bes0.Size = New System.Drawing.Size(15, 15)
        Me.bes0.TabIndex = 5
        Me.bes0.TabStop = False
        Me.bes0.UseVisualStyleBackColor = False
        'alti0
        Me.alti0.BackColor = System.Drawing.Color.Black
        Me.alti0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti0.Location = New System.Drawing.Point(94, 46)
        Me.alti0.Margin = New System.Windows.Forms.Padding(0)
        Me.alti0.Name = "alti0"
        Me.alti0.Size = New System.Drawing.Size(15, 15)
        Me.alti0.TabIndex = 6
        Me.alti0.TabStop = False
        Me.alti0.UseVisualStyleBackColor = False
        'yedi0
        Me.yedi0.BackColor = System.Drawing.Color.Black
        Me.yedi0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi0.Location = New System.Drawing.Point(109, 46)
        Me.yedi0.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi0.Name = "yedi0"
        Me.yedi0.Size = New System.Drawing.Size(15, 15)
        Me.yedi0.TabIndex = 7
        Me.yedi0.TabStop = False
        Me.yedi0.UseVisualStyleBackColor = False
        'sekiz0
        Me.sekiz0.BackColor = System.Drawing.Color.Black
        Me.sekiz0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz0.Location = New System.Drawing.Point(124, 46)
        Me.sekiz0.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz0.Name = "sekiz0"
        Me.sekiz0.Size = New System.Drawing.Size(15, 15)
        Me.sekiz0.TabIndex = 8
        Me.sekiz0.TabStop = False
        Me.sekiz0.UseVisualStyleBackColor = False
        'dokuz0
        Me.dokuz0.BackColor = System.Drawing.Color.Black
        Me.dokuz0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz0.Location = New System.Drawing.Point(139, 46)
        Me.dokuz0.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz0.Name = "dokuz0"
        Me.dokuz0.Size = New System.Drawing.Size(15, 15)
        Me.dokuz0.TabIndex = 9
        Me.dokuz0.TabStop = False
        Me.dokuz0.UseVisualStyleBackColor = False
        'on0
        Me.on0.BackColor = System.Drawing.Color.Black
        Me.on0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on0.Location = New System.Drawing.Point(154, 46)
        Me.on0.Margin = New System.Windows.Forms.Padding(0)
        Me.on0.Name = "on0"
        Me.on0.Size = New System.Drawing.Size(15, 15)
        Me.on0.TabIndex = 10
        Me.on0.TabStop = False
        Me.on0.UseVisualStyleBackColor = False
        'onbir0
        Me.onbir0.BackColor = System.Drawing.Color.Black
        Me.onbir0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir0.Location = New System.Drawing.Point(169, 46)
        Me.onbir0.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir0.Name = "onbir0"
        Me.onbir0.Size = New System.Drawing.Size(15, 15)
        Me.onbir0.TabIndex = 11
        Me.onbir0.TabStop = False
        Me.onbir0.UseVisualStyleBackColor = False
        'oniki0
        Me.oniki0.BackColor = System.Drawing.Color.Black
        Me.oniki0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki0.Location = New System.Drawing.Point(184, 46)
        Me.oniki0.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki0.Name = "oniki0"
        Me.oniki0.Size = New System.Drawing.Size(15, 15)
        Me.oniki0.TabIndex = 12
        Me.oniki0.TabStop = False
        Me.oniki0.UseVisualStyleBackColor = False
        'onuc0
        Me.onuc0.BackColor = System.Drawing.Color.Black
        Me.onuc0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc0.Location = New System.Drawing.Point(199, 46)
        Me.onuc0.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc0.Name = "onuc0"
        Me.onuc0.Size = New System.Drawing.Size(15, 15)
        Me.onuc0.TabIndex = 13
        Me.onuc0.TabStop = False
        Me.onuc0.UseVisualStyleBackColor = False
        'ondort0
        Me.ondort0.BackColor = System.Drawing.Color.Black
        Me.ondort0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort0.Location = New System.Drawing.Point(214, 46)
        Me.ondort0.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort0.Name = "ondort0"
        Me.ondort0.Size = New System.Drawing.Size(15, 15)
        Me.ondort0.TabIndex = 14
        Me.ondort0.TabStop = False
        Me.ondort0.UseVisualStyleBackColor = False
        'onbes0
        Me.onbes0.BackColor = System.Drawing.Color.Black
        Me.onbes0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes0.Location = New System.Drawing.Point(229, 46)
        Me.onbes0.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes0.Name = "onbes0"
        Me.onbes0.Size = New System.Drawing.Size(15, 15)
        Me.onbes0.TabIndex = 15
        Me.onbes0.TabStop = False
        Me.onbes0.UseVisualStyleBackColor = False
        'onalti0
        Me.onalti0.BackColor = System.Drawing.Color.Black
        Me.onalti0.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti0.Location = New System.Drawing.Point(244, 46)
        Me.onalti0.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti0.Name = "onalti0"
        Me.onalti0.Size = New System.Drawing.Size(15, 15)
        Me.onalti0.TabIndex = 16
        Me.onalti0.TabStop = False
        Me.onalti0.UseVisualStyleBackColor = False
        'onalti2
        Me.onalti2.BackColor = System.Drawing.Color.Black
        Me.onalti2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti2.Location = New System.Drawing.Point(244, 61)
        Me.onalti2.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti2.Name = "onalti2"
        Me.onalti2.Size = New System.Drawing.Size(15, 15)
        Me.onalti2.TabIndex = 32
        Me.onalti2.TabStop = False
        Me.onalti2.UseVisualStyleBackColor = False
        'onbes2
        Me.onbes2.BackColor = System.Drawing.Color.Black
        Me.onbes2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes2.Location = New System.Drawing.Point(229, 61)
        Me.onbes2.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes2.Name = "onbes2"
        Me.onbes2.Size = New System.Drawing.Size(15, 15)
        Me.onbes2.TabIndex = 31
        Me.onbes2.TabStop = False
        Me.onbes2.UseVisualStyleBackColor = False
        'ondort2
        Me.ondort2.BackColor = System.Drawing.Color.Black
        Me.ondort2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort2.Location = New System.Drawing.Point(214, 61)
        Me.ondort2.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort2.Name = "ondort2"
        Me.ondort2.Size = New System.Drawing.Size(15, 15)
        Me.ondort2.TabIndex = 30
        Me.ondort2.TabStop = False
        Me.ondort2.UseVisualStyleBackColor = False
        'onuc2
        Me.onuc2.BackColor = System.Drawing.Color.Black
        Me.onuc2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc2.Location = New System.Drawing.Point(199, 61)
        Me.onuc2.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc2.Name = "onuc2"
        Me.onuc2.Size = New System.Drawing.Size(15, 15)
        Me.onuc2.TabIndex = 29
        Me.onuc2.TabStop = False
        Me.onuc2.UseVisualStyleBackColor = False
        'oniki2
        Me.oniki2.BackColor = System.Drawing.Color.Black
        Me.oniki2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki2.Location = New System.Drawing.Point(184, 61)
        Me.oniki2.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki2.Name = "oniki2"
        Me.oniki2.Size = New System.Drawing.Size(15, 15)
        Me.oniki2.TabIndex = 28
        Me.oniki2.TabStop = False
        Me.oniki2.UseVisualStyleBackColor = False
        'onbir2
        Me.onbir2.BackColor = System.Drawing.Color.Black
        Me.onbir2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir2.Location = New System.Drawing.Point(169, 61)
        Me.onbir2.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir2.Name = "onbir2"
        Me.onbir2.Size = New System.Drawing.Size(15, 15)
        Me.onbir2.TabIndex = 27
        Me.onbir2.TabStop = False
        Me.onbir2.UseVisualStyleBackColor = False
        'on2
        Me.on2.BackColor = System.Drawing.Color.Black
        Me.on2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on2.Location = New System.Drawing.Point(154, 61)
        Me.on2.Margin = New System.Windows.Forms.Padding(0)
        Me.on2.Name = "on2"
        Me.on2.Size = New System.Drawing.Size(15, 15)
        Me.on2.TabIndex = 26
        Me.on2.TabStop = False
        Me.on2.UseVisualStyleBackColor = False
        'dokuz2
        Me.dokuz2.BackColor = System.Drawing.Color.Black
        Me.dokuz2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz2.Location = New System.Drawing.Point(139, 61)
        Me.dokuz2.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz2.Name = "dokuz2"
        Me.dokuz2.Size = New System.Drawing.Size(15, 15)
        Me.dokuz2.TabIndex = 25
        Me.dokuz2.TabStop = False
        Me.dokuz2.UseVisualStyleBackColor = False
        'sekiz2
        Me.sekiz2.BackColor = System.Drawing.Color.Black
        Me.sekiz2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz2.Location = New System.Drawing.Point(124, 61)
        Me.sekiz2.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz2.Name = "sekiz2"
        Me.sekiz2.Size = New System.Drawing.Size(15, 15)
        Me.sekiz2.TabIndex = 24
        Me.sekiz2.TabStop = False
        Me.sekiz2.UseVisualStyleBackColor = False
        'yedi2
        Me.yedi2.BackColor = System.Drawing.Color.Black
        Me.yedi2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi2.Location = New System.Drawing.Point(109, 61)
        Me.yedi2.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi2.Name = "yedi2"
        Me.yedi2.Size = New System.Drawing.Size(15, 15)
        Me.yedi2.TabIndex = 23
        Me.yedi2.TabStop = False
        Me.yedi2.UseVisualStyleBackColor = False
        'alti2
        Me.alti2.BackColor = System.Drawing.Color.Black
        Me.alti2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti2.Location = New System.Drawing.Point(94, 61)
        Me.alti2.Margin = New System.Windows.Forms.Padding(0)
        Me.alti2.Name = "alti2"
        Me.alti2.Size = New System.Drawing.Size(15, 15)
        Me.alti2.TabIndex = 22
        Me.alti2.TabStop = False
        Me.alti2.UseVisualStyleBackColor = False
        'bes2
        Me.bes2.BackColor = System.Drawing.Color.Black
        Me.bes2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes2.Location = New System.Drawing.Point(79, 61)
        Me.bes2.Margin = New System.Windows.Forms.Padding(0)
        Me.bes2.Name = "bes2"
        Me.bes2.Size = New System.Drawing.Size(15, 15)
        Me.bes2.TabIndex = 21
        Me.bes2.TabStop = False
        Me.bes2.UseVisualStyleBackColor = False
        'dort2
        Me.dort2.BackColor = System.Drawing.Color.Black
        Me.dort2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort2.Location = New System.Drawing.Point(64, 61)
        Me.dort2.Margin = New System.Windows.Forms.Padding(0)
        Me.dort2.Name = "dort2"
        Me.dort2.Size = New System.Drawing.Size(15, 15)
        Me.dort2.TabIndex = 20
        Me.dort2.TabStop = False
        Me.dort2.UseVisualStyleBackColor = False
        'uc2
        Me.uc2.BackColor = System.Drawing.Color.Black
        Me.uc2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc2.Location = New System.Drawing.Point(49, 61)
        Me.uc2.Margin = New System.Windows.Forms.Padding(0)
        Me.uc2.Name = "uc2"
        Me.uc2.Size = New System.Drawing.Size(15, 15)
        Me.uc2.TabIndex = 19
        Me.uc2.TabStop = False
        Me.uc2.UseVisualStyleBackColor = False
        'iki2
        Me.iki2.BackColor = System.Drawing.Color.Black
        Me.iki2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki2.Location = New System.Drawing.Point(34, 61)
        Me.iki2.Margin = New System.Windows.Forms.Padding(0)
        Me.iki2.Name = "iki2"
        Me.iki2.Size = New System.Drawing.Size(15, 15)
        Me.iki2.TabIndex = 18
        Me.iki2.TabStop = False
        Me.iki2.UseVisualStyleBackColor = False
        'bir2
        Me.bir2.BackColor = System.Drawing.Color.Black
        Me.bir2.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir2.Location = New System.Drawing.Point(19, 61)
        Me.bir2.Margin = New System.Windows.Forms.Padding(0)
        Me.bir2.Name = "bir2"
        Me.bir2.Size = New System.Drawing.Size(15, 15)
        Me.bir2.TabIndex = 17
        Me.bir2.TabStop = False
        Me.bir2.UseVisualStyleBackColor = False
        'onalti8
        Me.onalti8.BackColor = System.Drawing.Color.Black
        Me.onalti8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti8.Location = New System.Drawing.Point(244, 91)
        Me.onalti8.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti8.Name = "onalti8"
        Me.onalti8.Size = New System.Drawing.Size(15, 15)
        Me.onalti8.TabIndex = 64
        Me.onalti8.TabStop = False
        Me.onalti8.UseVisualStyleBackColor = False
        'onbes8
        Me.onbes8.BackColor = System.Drawing.Color.Black
        Me.onbes8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes8.Location = New System.Drawing.Point(229, 91)
        Me.onbes8.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes8.Name = "onbes8"
        Me.onbes8.Size = New System.Drawing.Size(15, 15)
        Me.onbes8.TabIndex = 63
        Me.onbes8.TabStop = False
        Me.onbes8.UseVisualStyleBackColor = False
        'ondort8
        Me.ondort8.BackColor = System.Drawing.Color.Black
        Me.ondort8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort8.Location = New System.Drawing.Point(214, 91)
        Me.ondort8.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort8.Name = "ondort8"
        Me.ondort8.Size = New System.Drawing.Size(15, 15)
        Me.ondort8.TabIndex = 62
        Me.ondort8.TabStop = False
        Me.ondort8.UseVisualStyleBackColor = False
        'onuc8
        Me.onuc8.BackColor = System.Drawing.Color.Black
        Me.onuc8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc8.Location = New System.Drawing.Point(199, 91)
        Me.onuc8.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc8.Name = "onuc8"
        Me.onuc8.Size = New System.Drawing.Size(15, 15)
        Me.onuc8.TabIndex = 61
        Me.onuc8.TabStop = False
        Me.onuc8.UseVisualStyleBackColor = False
        'oniki8
        Me.oniki8.BackColor = System.Drawing.Color.Black
        Me.oniki8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki8.Location = New System.Drawing.Point(184, 91)
        Me.oniki8.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki8.Name = "oniki8"
        Me.oniki8.Size = New System.Drawing.Size(15, 15)
        Me.oniki8.TabIndex = 60
        Me.oniki8.TabStop = False
        Me.oniki8.UseVisualStyleBackColor = False
        'onbir8
        Me.onbir8.BackColor = System.Drawing.Color.Black
        Me.onbir8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir8.Location = New System.Drawing.Point(169, 91)
        Me.onbir8.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir8.Name = "onbir8"
        Me.onbir8.Size = New System.Drawing.Size(15, 15)
        Me.onbir8.TabIndex = 59
        Me.onbir8.TabStop = False
        Me.onbir8.UseVisualStyleBackColor = False
        'on8
        Me.on8.BackColor = System.Drawing.Color.Black
        Me.on8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on8.Location = New System.Drawing.Point(154, 91)
        Me.on8.Margin = New System.Windows.Forms.Padding(0)
        Me.on8.Name = "on8"
        Me.on8.Size = New System.Drawing.Size(15, 15)
        Me.on8.TabIndex = 58
        Me.on8.TabStop = False
        Me.on8.UseVisualStyleBackColor = False
        'dokuz8
        Me.dokuz8.BackColor = System.Drawing.Color.Black
        Me.dokuz8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz8.Location = New System.Drawing.Point(139, 91)
        Me.dokuz8.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz8.Name = "dokuz8"
        Me.dokuz8.Size = New System.Drawing.Size(15, 15)
        Me.dokuz8.TabIndex = 57
        Me.dokuz8.TabStop = False
        Me.dokuz8.UseVisualStyleBackColor = False
        'sekiz8
        Me.sekiz8.BackColor = System.Drawing.Color.Black
        Me.sekiz8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz8.Location = New System.Drawing.Point(124, 91)
        Me.sekiz8.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz8.Name = "sekiz8"
        Me.sekiz8.Size = New System.Drawing.Size(15, 15)
        Me.sekiz8.TabIndex = 56
        Me.sekiz8.TabStop = False
        Me.sekiz8.UseVisualStyleBackColor = False
        'yedi8
        Me.yedi8.BackColor = System.Drawing.Color.Black
        Me.yedi8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi8.Location = New System.Drawing.Point(109, 91)
        Me.yedi8.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi8.Name = "yedi8"
        Me.yedi8.Size = New System.Drawing.Size(15, 15)
        Me.yedi8.TabIndex = 55
        Me.yedi8.TabStop = False
        Me.yedi8.UseVisualStyleBackColor = False
        'alti8
        Me.alti8.BackColor = System.Drawing.Color.Black
        Me.alti8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti8.Location = New System.Drawing.Point(94, 91)
        Me.alti8.Margin = New System.Windows.Forms.Padding(0)
        Me.alti8.Name = "alti8"
        Me.alti8.Size = New System.Drawing.Size(15, 15)
        Me.alti8.TabIndex = 54
        Me.alti8.TabStop = False
        Me.alti8.UseVisualStyleBackColor = False
        'bes8
        Me.bes8.BackColor = System.Drawing.Color.Black
        Me.bes8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes8.Location = New System.Drawing.Point(79, 91)
        Me.bes8.Margin = New System.Windows.Forms.Padding(0)
        Me.bes8.Name = "bes8"
        Me.bes8.Size = New System.Drawing.Size(15, 15)
        Me.bes8.TabIndex = 53
        Me.bes8.TabStop = False
        Me.bes8.UseVisualStyleBackColor = False
        'dort8
        Me.dort8.BackColor = System.Drawing.Color.Black
        Me.dort8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort8.Location = New System.Drawing.Point(64, 91)
        Me.dort8.Margin = New System.Windows.Forms.Padding(0)
        Me.dort8.Name = "dort8"
        Me.dort8.Size = New System.Drawing.Size(15, 15)
        Me.dort8.TabIndex = 52
        Me.dort8.TabStop = False
        Me.dort8.UseVisualStyleBackColor = False
        'uc8
        Me.uc8.BackColor = System.Drawing.Color.Black
        Me.uc8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc8.Location = New System.Drawing.Point(49, 91)
        Me.uc8.Margin = New System.Windows.Forms.Padding(0)
        Me.uc8.Name = "uc8"
        Me.uc8.Size = New System.Drawing.Size(15, 15)
        Me.uc8.TabIndex = 51
        Me.uc8.TabStop = False
        Me.uc8.UseVisualStyleBackColor = False
        'iki8
        Me.iki8.BackColor = System.Drawing.Color.Black
        Me.iki8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki8.Location = New System.Drawing.Point(34, 91)
        Me.iki8.Margin = New System.Windows.Forms.Padding(0)
        Me.iki8.Name = "iki8"
        Me.iki8.Size = New System.Drawing.Size(15, 15)
        Me.iki8.TabIndex = 50
        Me.iki8.TabStop = False
        Me.iki8.UseVisualStyleBackColor = False
        'bir8
        Me.bir8.BackColor = System.Drawing.Color.Black
        Me.bir8.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir8.Location = New System.Drawing.Point(19, 91)
        Me.bir8.Margin = New System.Windows.Forms.Padding(0)
        Me.bir8.Name = "bir8"
        Me.bir8.Size = New System.Drawing.Size(15, 15)
        Me.bir8.TabIndex = 49
        Me.bir8.TabStop = False
        Me.bir8.UseVisualStyleBackColor = False
        'onalti4
        Me.onalti4.BackColor = System.Drawing.Color.Black
        Me.onalti4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti4.Location = New System.Drawing.Point(244, 76)
        Me.onalti4.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti4.Name = "onalti4"
        Me.onalti4.Size = New System.Drawing.Size(15, 15)
        Me.onalti4.TabIndex = 48
        Me.onalti4.TabStop = False
        Me.onalti4.UseVisualStyleBackColor = False
        'onbes4
        Me.onbes4.BackColor = System.Drawing.Color.Black
        Me.onbes4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes4.Location = New System.Drawing.Point(229, 76)
        Me.onbes4.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes4.Name = "onbes4"
        Me.onbes4.Size = New System.Drawing.Size(15, 15)
        Me.onbes4.TabIndex = 47
        Me.onbes4.TabStop = False
        Me.onbes4.UseVisualStyleBackColor = False
        'ondort4
        Me.ondort4.BackColor = System.Drawing.Color.Black
        Me.ondort4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort4.Location = New System.Drawing.Point(214, 76)
        Me.ondort4.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort4.Name = "ondort4"
        Me.ondort4.Size = New System.Drawing.Size(15, 15)
        Me.ondort4.TabIndex = 46
        Me.ondort4.TabStop = False
        Me.ondort4.UseVisualStyleBackColor = False
        'onuc4
        Me.onuc4.BackColor = System.Drawing.Color.Black
        Me.onuc4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc4.Location = New System.Drawing.Point(199, 76)
        Me.onuc4.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc4.Name = "onuc4"
        Me.onuc4.Size = New System.Drawing.Size(15, 15)
        Me.onuc4.TabIndex = 45
        Me.onuc4.TabStop = False
        Me.onuc4.UseVisualStyleBackColor = False
        'oniki4
        Me.oniki4.BackColor = System.Drawing.Color.Black
        Me.oniki4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki4.Location = New System.Drawing.Point(184, 76)
        Me.oniki4.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki4.Name = "oniki4"
        Me.oniki4.Size = New System.Drawing.Size(15, 15)
        Me.oniki4.TabIndex = 44
        Me.oniki4.TabStop = False
        Me.oniki4.UseVisualStyleBackColor = False
        'onbir4
        Me.onbir4.BackColor = System.Drawing.Color.Black
        Me.onbir4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir4.Location = New System.Drawing.Point(169, 76)
        Me.onbir4.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir4.Name = "onbir4"
        Me.onbir4.Size = New System.Drawing.Size(15, 15)
        Me.onbir4.TabIndex = 43
        Me.onbir4.TabStop = False
        Me.onbir4.UseVisualStyleBackColor = False
        'on4
        Me.on4.BackColor = System.Drawing.Color.Black
        Me.on4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on4.Location = New System.Drawing.Point(154, 76)
        Me.on4.Margin = New System.Windows.Forms.Padding(0)
        Me.on4.Name = "on4"
        Me.on4.Size = New System.Drawing.Size(15, 15)
        Me.on4.TabIndex = 42
        Me.on4.TabStop = False
        Me.on4.UseVisualStyleBackColor = False
        'dokuz4
        Me.dokuz4.BackColor = System.Drawing.Color.Black
        Me.dokuz4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz4.Location = New System.Drawing.Point(139, 76)
        Me.dokuz4.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz4.Name = "dokuz4"
        Me.dokuz4.Size = New System.Drawing.Size(15, 15)
        Me.dokuz4.TabIndex = 41
        Me.dokuz4.TabStop = False
        Me.dokuz4.UseVisualStyleBackColor = False
        'sekiz4
        Me.sekiz4.BackColor = System.Drawing.Color.Black
        Me.sekiz4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz4.Location = New System.Drawing.Point(124, 76)
        Me.sekiz4.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz4.Name = "sekiz4"
        Me.sekiz4.Size = New System.Drawing.Size(15, 15)
        Me.sekiz4.TabIndex = 40
        Me.sekiz4.TabStop = False
        Me.sekiz4.UseVisualStyleBackColor = False
        'yedi4
        Me.yedi4.BackColor = System.Drawing.Color.Black
        Me.yedi4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi4.Location = New System.Drawing.Point(109, 76)
        Me.yedi4.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi4.Name = "yedi4"
        Me.yedi4.Size = New System.Drawing.Size(15, 15)
        Me.yedi4.TabIndex = 39
        Me.yedi4.TabStop = False
        Me.yedi4.UseVisualStyleBackColor = False
        'alti4
        Me.alti4.BackColor = System.Drawing.Color.Black
        Me.alti4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti4.Location = New System.Drawing.Point(94, 76)
        Me.alti4.Margin = New System.Windows.Forms.Padding(0)
        Me.alti4.Name = "alti4"
        Me.alti4.Size = New System.Drawing.Size(15, 15)
        Me.alti4.TabIndex = 38
        Me.alti4.TabStop = False
        Me.alti4.UseVisualStyleBackColor = False
        'bes4
        Me.bes4.BackColor = System.Drawing.Color.Black
        Me.bes4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes4.Location = New System.Drawing.Point(79, 76)
        Me.bes4.Margin = New System.Windows.Forms.Padding(0)
        Me.bes4.Name = "bes4"
        Me.bes4.Size = New System.Drawing.Size(15, 15)
        Me.bes4.TabIndex = 37
        Me.bes4.TabStop = False
        Me.bes4.UseVisualStyleBackColor = False
        'dort4
        Me.dort4.BackColor = System.Drawing.Color.Black
        Me.dort4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort4.Location = New System.Drawing.Point(64, 76)
        Me.dort4.Margin = New System.Windows.Forms.Padding(0)
        Me.dort4.Name = "dort4"
        Me.dort4.Size = New System.Drawing.Size(15, 15)
        Me.dort4.TabIndex = 36
        Me.dort4.TabStop = False
        Me.dort4.UseVisualStyleBackColor = False
        'uc4
        Me.uc4.BackColor = System.Drawing.Color.Black
        Me.uc4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc4.Location = New System.Drawing.Point(49, 76)
        Me.uc4.Margin = New System.Windows.Forms.Padding(0)
        Me.uc4.Name = "uc4"
        Me.uc4.Size = New System.Drawing.Size(15, 15)
        Me.uc4.TabIndex = 35
        Me.uc4.TabStop = False
        Me.uc4.UseVisualStyleBackColor = False
        'iki4
        Me.iki4.BackColor = System.Drawing.Color.Black
        Me.iki4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki4.Location = New System.Drawing.Point(34, 76)
        Me.iki4.Margin = New System.Windows.Forms.Padding(0)
        Me.iki4.Name = "iki4"
        Me.iki4.Size = New System.Drawing.Size(15, 15)
        Me.iki4.TabIndex = 34
        Me.iki4.TabStop = False
        Me.iki4.UseVisualStyleBackColor = False
        'bir4
        Me.bir4.BackColor = System.Drawing.Color.Black
        Me.bir4.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir4.Location = New System.Drawing.Point(19, 76)
        Me.bir4.Margin = New System.Windows.Forms.Padding(0)
        Me.bir4.Name = "bir4"
        Me.bir4.Size = New System.Drawing.Size(15, 15)
        Me.bir4.TabIndex = 33
        Me.bir4.TabStop = False
        Me.bir4.UseVisualStyleBackColor = False
        'onalti128
        Me.onalti128.BackColor = System.Drawing.Color.Black
        Me.onalti128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti128.Location = New System.Drawing.Point(244, 151)
        Me.onalti128.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti128.Name = "onalti128"
        Me.onalti128.Size = New System.Drawing.Size(15, 15)
        Me.onalti128.TabIndex = 128
        Me.onalti128.TabStop = False
        Me.onalti128.UseVisualStyleBackColor = False
        'onbes128
        Me.onbes128.BackColor = System.Drawing.Color.Black
        Me.onbes128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes128.Location = New System.Drawing.Point(229, 151)
        Me.onbes128.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes128.Name = "onbes128"
        Me.onbes128.Size = New System.Drawing.Size(15, 15)
        Me.onbes128.TabIndex = 127
        Me.onbes128.TabStop = False
        Me.onbes128.UseVisualStyleBackColor = False
        'ondort128
        Me.ondort128.BackColor = System.Drawing.Color.Black
        Me.ondort128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort128.Location = New System.Drawing.Point(214, 151)
        Me.ondort128.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort128.Name = "ondort128"
        Me.ondort128.Size = New System.Drawing.Size(15, 15)
        Me.ondort128.TabIndex = 126
        Me.ondort128.TabStop = False
        Me.ondort128.UseVisualStyleBackColor = False
        'onuc128
        Me.onuc128.BackColor = System.Drawing.Color.Black
        Me.onuc128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc128.Location = New System.Drawing.Point(199, 151)
        Me.onuc128.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc128.Name = "onuc128"
        Me.onuc128.Size = New System.Drawing.Size(15, 15)
        Me.onuc128.TabIndex = 125
        Me.onuc128.TabStop = False
        Me.onuc128.UseVisualStyleBackColor = False
        'oniki128
        Me.oniki128.BackColor = System.Drawing.Color.Black
        Me.oniki128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki128.Location = New System.Drawing.Point(184, 151)
        Me.oniki128.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki128.Name = "oniki128"
        Me.oniki128.Size = New System.Drawing.Size(15, 15)
        Me.oniki128.TabIndex = 124
        Me.oniki128.TabStop = False
        Me.oniki128.UseVisualStyleBackColor = False
        'onbir128
        Me.onbir128.BackColor = System.Drawing.Color.Black
        Me.onbir128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir128.Location = New System.Drawing.Point(169, 151)
        Me.onbir128.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir128.Name = "onbir128"
        Me.onbir128.Size = New System.Drawing.Size(15, 15)
        Me.onbir128.TabIndex = 123
        Me.onbir128.TabStop = False
        Me.onbir128.UseVisualStyleBackColor = False
        'on128
        Me.on128.BackColor = System.Drawing.Color.Black
        Me.on128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on128.Location = New System.Drawing.Point(154, 151)
        Me.on128.Margin = New System.Windows.Forms.Padding(0)
        Me.on128.Name = "on128"
        Me.on128.Size = New System.Drawing.Size(15, 15)
        Me.on128.TabIndex = 122
        Me.on128.TabStop = False
        Me.on128.UseVisualStyleBackColor = False
        'dokuz128
        Me.dokuz128.BackColor = System.Drawing.Color.Black
        Me.dokuz128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz128.Location = New System.Drawing.Point(139, 151)
        Me.dokuz128.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz128.Name = "dokuz128"
        Me.dokuz128.Size = New System.Drawing.Size(15, 15)
        Me.dokuz128.TabIndex = 121
        Me.dokuz128.TabStop = False
        Me.dokuz128.UseVisualStyleBackColor = False
        'sekiz128
        Me.sekiz128.BackColor = System.Drawing.Color.Black
        Me.sekiz128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz128.Location = New System.Drawing.Point(124, 151)
        Me.sekiz128.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz128.Name = "sekiz128"
        Me.sekiz128.Size = New System.Drawing.Size(15, 15)
        Me.sekiz128.TabIndex = 120
        Me.sekiz128.TabStop = False
        Me.sekiz128.UseVisualStyleBackColor = False
        'yedi128
        Me.yedi128.BackColor = System.Drawing.Color.Black
        Me.yedi128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi128.Location = New System.Drawing.Point(109, 151)
        Me.yedi128.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi128.Name = "yedi128"
        Me.yedi128.Size = New System.Drawing.Size(15, 15)
        Me.yedi128.TabIndex = 119
        Me.yedi128.TabStop = False
        Me.yedi128.UseVisualStyleBackColor = False
        'alti128
        Me.alti128.BackColor = System.Drawing.Color.Black
        Me.alti128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti128.Location = New System.Drawing.Point(94, 151)
        Me.alti128.Margin = New System.Windows.Forms.Padding(0)
        Me.alti128.Name = "alti128"
        Me.alti128.Size = New System.Drawing.Size(15, 15)
        Me.alti128.TabIndex = 118
        Me.alti128.TabStop = False
        Me.alti128.UseVisualStyleBackColor = False
        'bes128
        Me.bes128.BackColor = System.Drawing.Color.Black
        Me.bes128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes128.Location = New System.Drawing.Point(79, 151)
        Me.bes128.Margin = New System.Windows.Forms.Padding(0)
        Me.bes128.Name = "bes128"
        Me.bes128.Size = New System.Drawing.Size(15, 15)
        Me.bes128.TabIndex = 117
        Me.bes128.TabStop = False
        Me.bes128.UseVisualStyleBackColor = False
        'dort128
        Me.dort128.BackColor = System.Drawing.Color.Black
        Me.dort128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort128.Location = New System.Drawing.Point(64, 151)
        Me.dort128.Margin = New System.Windows.Forms.Padding(0)
        Me.dort128.Name = "dort128"
        Me.dort128.Size = New System.Drawing.Size(15, 15)
        Me.dort128.TabIndex = 116
        Me.dort128.TabStop = False
        Me.dort128.UseVisualStyleBackColor = False
        'uc128
        Me.uc128.BackColor = System.Drawing.Color.Black
        Me.uc128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc128.Location = New System.Drawing.Point(49, 151)
        Me.uc128.Margin = New System.Windows.Forms.Padding(0)
        Me.uc128.Name = "uc128"
        Me.uc128.Size = New System.Drawing.Size(15, 15)
        Me.uc128.TabIndex = 115
        Me.uc128.TabStop = False
        Me.uc128.UseVisualStyleBackColor = False
        'iki128
        Me.iki128.BackColor = System.Drawing.Color.Black
        Me.iki128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki128.Location = New System.Drawing.Point(34, 151)
        Me.iki128.Margin = New System.Windows.Forms.Padding(0)
        Me.iki128.Name = "iki128"
        Me.iki128.Size = New System.Drawing.Size(15, 15)
        Me.iki128.TabIndex = 114
        Me.iki128.TabStop = False
        Me.iki128.UseVisualStyleBackColor = False
        'bir128
        Me.bir128.BackColor = System.Drawing.Color.Black
        Me.bir128.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir128.Location = New System.Drawing.Point(19, 151)
        Me.bir128.Margin = New System.Windows.Forms.Padding(0)
        Me.bir128.Name = "bir128"
        Me.bir128.Size = New System.Drawing.Size(15, 15)
        Me.bir128.TabIndex = 113
        Me.bir128.TabStop = False
        Me.bir128.UseVisualStyleBackColor = False
        'onalti64
        Me.onalti64.BackColor = System.Drawing.Color.Black
        Me.onalti64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti64.Location = New System.Drawing.Point(244, 136)
        Me.onalti64.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti64.Name = "onalti64"
        Me.onalti64.Size = New System.Drawing.Size(15, 15)
        Me.onalti64.TabIndex = 112
        Me.onalti64.TabStop = False
        Me.onalti64.UseVisualStyleBackColor = False
        'onbes64
        Me.onbes64.BackColor = System.Drawing.Color.Black
        Me.onbes64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes64.Location = New System.Drawing.Point(229, 136)
        Me.onbes64.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes64.Name = "onbes64"
        Me.onbes64.Size = New System.Drawing.Size(15, 15)
        Me.onbes64.TabIndex = 111
        Me.onbes64.TabStop = False
        Me.onbes64.UseVisualStyleBackColor = False
        'ondort64
        Me.ondort64.BackColor = System.Drawing.Color.Black
        Me.ondort64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort64.Location = New System.Drawing.Point(214, 136)
        Me.ondort64.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort64.Name = "ondort64"
        Me.ondort64.Size = New System.Drawing.Size(15, 15)
        Me.ondort64.TabIndex = 110
        Me.ondort64.TabStop = False
        Me.ondort64.UseVisualStyleBackColor = False
        'onuc64
        Me.onuc64.BackColor = System.Drawing.Color.Black
        Me.onuc64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc64.Location = New System.Drawing.Point(199, 136)
        Me.onuc64.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc64.Name = "onuc64"
        Me.onuc64.Size = New System.Drawing.Size(15, 15)
        Me.onuc64.TabIndex = 109
        Me.onuc64.TabStop = False
        Me.onuc64.UseVisualStyleBackColor = False
        'oniki64
        Me.oniki64.BackColor = System.Drawing.Color.Black
        Me.oniki64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki64.Location = New System.Drawing.Point(184, 136)
        Me.oniki64.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki64.Name = "oniki64"
        Me.oniki64.Size = New System.Drawing.Size(15, 15)
        Me.oniki64.TabIndex = 108
        Me.oniki64.TabStop = False
        Me.oniki64.UseVisualStyleBackColor = False
        'onbir64
        Me.onbir64.BackColor = System.Drawing.Color.Black
        Me.onbir64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir64.Location = New System.Drawing.Point(169, 136)
        Me.onbir64.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir64.Name = "onbir64"
        Me.onbir64.Size = New System.Drawing.Size(15, 15)
        Me.onbir64.TabIndex = 107
        Me.onbir64.TabStop = False
        Me.onbir64.UseVisualStyleBackColor = False
        'on64
        Me.on64.BackColor = System.Drawing.Color.Black
        Me.on64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on64.Location = New System.Drawing.Point(154, 136)
        Me.on64.Margin = New System.Windows.Forms.Padding(0)
        Me.on64.Name = "on64"
        Me.on64.Size = New System.Drawing.Size(15, 15)
        Me.on64.TabIndex = 106
        Me.on64.TabStop = False
        Me.on64.UseVisualStyleBackColor = False
        'dokuz64
        Me.dokuz64.BackColor = System.Drawing.Color.Black
        Me.dokuz64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz64.Location = New System.Drawing.Point(139, 136)
        Me.dokuz64.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz64.Name = "dokuz64"
        Me.dokuz64.Size = New System.Drawing.Size(15, 15)
        Me.dokuz64.TabIndex = 105
        Me.dokuz64.TabStop = False
        Me.dokuz64.UseVisualStyleBackColor = False
        'sekiz64
        Me.sekiz64.BackColor = System.Drawing.Color.Black
        Me.sekiz64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz64.Location = New System.Drawing.Point(124, 136)
        Me.sekiz64.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz64.Name = "sekiz64"
        Me.sekiz64.Size = New System.Drawing.Size(15, 15)
        Me.sekiz64.TabIndex = 104
        Me.sekiz64.TabStop = False
        Me.sekiz64.UseVisualStyleBackColor = False
        'yedi64
        Me.yedi64.BackColor = System.Drawing.Color.Black
        Me.yedi64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi64.Location = New System.Drawing.Point(109, 136)
        Me.yedi64.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi64.Name = "yedi64"
        Me.yedi64.Size = New System.Drawing.Size(15, 15)
        Me.yedi64.TabIndex = 103
        Me.yedi64.TabStop = False
        Me.yedi64.UseVisualStyleBackColor = False
        'alti64
        Me.alti64.BackColor = System.Drawing.Color.Black
        Me.alti64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti64.Location = New System.Drawing.Point(94, 136)
        Me.alti64.Margin = New System.Windows.Forms.Padding(0)
        Me.alti64.Name = "alti64"
        Me.alti64.Size = New System.Drawing.Size(15, 15)
        Me.alti64.TabIndex = 102
        Me.alti64.TabStop = False
        Me.alti64.UseVisualStyleBackColor = False
        'bes64
        Me.bes64.BackColor = System.Drawing.Color.Black
        Me.bes64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes64.Location = New System.Drawing.Point(79, 136)
        Me.bes64.Margin = New System.Windows.Forms.Padding(0)
        Me.bes64.Name = "bes64"
        Me.bes64.Size = New System.Drawing.Size(15, 15)
        Me.bes64.TabIndex = 101
        Me.bes64.TabStop = False
        Me.bes64.UseVisualStyleBackColor = False
        'dort64
        Me.dort64.BackColor = System.Drawing.Color.Black
        Me.dort64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort64.Location = New System.Drawing.Point(64, 136)
        Me.dort64.Margin = New System.Windows.Forms.Padding(0)
        Me.dort64.Name = "dort64"
        Me.dort64.Size = New System.Drawing.Size(15, 15)
        Me.dort64.TabIndex = 100
        Me.dort64.TabStop = False
        Me.dort64.UseVisualStyleBackColor = False
        'uc64
        Me.uc64.BackColor = System.Drawing.Color.Black
        Me.uc64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc64.Location = New System.Drawing.Point(49, 136)
        Me.uc64.Margin = New System.Windows.Forms.Padding(0)
        Me.uc64.Name = "uc64"
        Me.uc64.Size = New System.Drawing.Size(15, 15)
        Me.uc64.TabIndex = 99
        Me.uc64.TabStop = False
        Me.uc64.UseVisualStyleBackColor = False
        'iki64
        Me.iki64.BackColor = System.Drawing.Color.Black
        Me.iki64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki64.Location = New System.Drawing.Point(34, 136)
        Me.iki64.Margin = New System.Windows.Forms.Padding(0)
        Me.iki64.Name = "iki64"
        Me.iki64.Size = New System.Drawing.Size(15, 15)
        Me.iki64.TabIndex = 98
        Me.iki64.TabStop = False
        Me.iki64.UseVisualStyleBackColor = False
        'bir64
        Me.bir64.BackColor = System.Drawing.Color.Black
        Me.bir64.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir64.Location = New System.Drawing.Point(19, 136)
        Me.bir64.Margin = New System.Windows.Forms.Padding(0)
        Me.bir64.Name = "bir64"
        Me.bir64.Size = New System.Drawing.Size(15, 15)
        Me.bir64.TabIndex = 97
        Me.bir64.TabStop = False
        Me.bir64.UseVisualStyleBackColor = False
        'onalti32
        Me.onalti32.BackColor = System.Drawing.Color.Black
        Me.onalti32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti32.Location = New System.Drawing.Point(244, 121)
        Me.onalti32.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti32.Name = "onalti32"
        Me.onalti32.Size = New System.Drawing.Size(15, 15)
        Me.onalti32.TabIndex = 96
        Me.onalti32.TabStop = False
        Me.onalti32.UseVisualStyleBackColor = False
        'onbes32
        Me.onbes32.BackColor = System.Drawing.Color.Black
        Me.onbes32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes32.Location = New System.Drawing.Point(229, 121)
        Me.onbes32.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes32.Name = "onbes32"
        Me.onbes32.Size = New System.Drawing.Size(15, 15)
        Me.onbes32.TabIndex = 95
        Me.onbes32.TabStop = False
        Me.onbes32.UseVisualStyleBackColor = False
        'ondort32
        Me.ondort32.BackColor = System.Drawing.Color.Black
        Me.ondort32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort32.Location = New System.Drawing.Point(214, 121)
        Me.ondort32.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort32.Name = "ondort32"
        Me.ondort32.Size = New System.Drawing.Size(15, 15)
        Me.ondort32.TabIndex = 94
        Me.ondort32.TabStop = False
        Me.ondort32.UseVisualStyleBackColor = False
        'onuc32
        Me.onuc32.BackColor = System.Drawing.Color.Black
        Me.onuc32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc32.Location = New System.Drawing.Point(199, 121)
        Me.onuc32.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc32.Name = "onuc32"
        Me.onuc32.Size = New System.Drawing.Size(15, 15)
        Me.onuc32.TabIndex = 93
        Me.onuc32.TabStop = False
        Me.onuc32.UseVisualStyleBackColor = False
        'oniki32
        Me.oniki32.BackColor = System.Drawing.Color.Black
        Me.oniki32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki32.Location = New System.Drawing.Point(184, 121)
        Me.oniki32.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki32.Name = "oniki32"
        Me.oniki32.Size = New System.Drawing.Size(15, 15)
        Me.oniki32.TabIndex = 92
        Me.oniki32.TabStop = False
        Me.oniki32.UseVisualStyleBackColor = False
        'onbir32
        Me.onbir32.BackColor = System.Drawing.Color.Black
        Me.onbir32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir32.Location = New System.Drawing.Point(169, 121)
        Me.onbir32.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir32.Name = "onbir32"
        Me.onbir32.Size = New System.Drawing.Size(15, 15)
        Me.onbir32.TabIndex = 91
        Me.onbir32.TabStop = False
        Me.onbir32.UseVisualStyleBackColor = False
        'on32
        Me.on32.BackColor = System.Drawing.Color.Black
        Me.on32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on32.Location = New System.Drawing.Point(154, 121)
        Me.on32.Margin = New System.Windows.Forms.Padding(0)
        Me.on32.Name = "on32"
        Me.on32.Size = New System.Drawing.Size(15, 15)
        Me.on32.TabIndex = 90
        Me.on32.TabStop = False
        Me.on32.UseVisualStyleBackColor = False
        'dokuz32
        Me.dokuz32.BackColor = System.Drawing.Color.Black
        Me.dokuz32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz32.Location = New System.Drawing.Point(139, 121)
        Me.dokuz32.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz32.Name = "dokuz32"
        Me.dokuz32.Size = New System.Drawing.Size(15, 15)
        Me.dokuz32.TabIndex = 89
        Me.dokuz32.TabStop = False
        Me.dokuz32.UseVisualStyleBackColor = False
        'sekiz32
        Me.sekiz32.BackColor = System.Drawing.Color.Black
        Me.sekiz32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz32.Location = New System.Drawing.Point(124, 121)
        Me.sekiz32.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz32.Name = "sekiz32"
        Me.sekiz32.Size = New System.Drawing.Size(15, 15)
        Me.sekiz32.TabIndex = 88
        Me.sekiz32.TabStop = False
        Me.sekiz32.UseVisualStyleBackColor = False
        'yedi32
        Me.yedi32.BackColor = System.Drawing.Color.Black
        Me.yedi32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi32.Location = New System.Drawing.Point(109, 121)
        Me.yedi32.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi32.Name = "yedi32"
        Me.yedi32.Size = New System.Drawing.Size(15, 15)
        Me.yedi32.TabIndex = 87
        Me.yedi32.TabStop = False
        Me.yedi32.UseVisualStyleBackColor = False
        'alti32
        Me.alti32.BackColor = System.Drawing.Color.Black
        Me.alti32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti32.Location = New System.Drawing.Point(94, 121)
        Me.alti32.Margin = New System.Windows.Forms.Padding(0)
        Me.alti32.Name = "alti32"
        Me.alti32.Size = New System.Drawing.Size(15, 15)
        Me.alti32.TabIndex = 86
        Me.alti32.TabStop = False
        Me.alti32.UseVisualStyleBackColor = False
        'bes32
        Me.bes32.BackColor = System.Drawing.Color.Black
        Me.bes32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes32.Location = New System.Drawing.Point(79, 121)
        Me.bes32.Margin = New System.Windows.Forms.Padding(0)
        Me.bes32.Name = "bes32"
        Me.bes32.Size = New System.Drawing.Size(15, 15)
        Me.bes32.TabIndex = 85
        Me.bes32.TabStop = False
        Me.bes32.UseVisualStyleBackColor = False
        'dort32
        Me.dort32.BackColor = System.Drawing.Color.Black
        Me.dort32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort32.Location = New System.Drawing.Point(64, 121)
        Me.dort32.Margin = New System.Windows.Forms.Padding(0)
        Me.dort32.Name = "dort32"
        Me.dort32.Size = New System.Drawing.Size(15, 15)
        Me.dort32.TabIndex = 84
        Me.dort32.TabStop = False
        Me.dort32.UseVisualStyleBackColor = False
        'uc32
        Me.uc32.BackColor = System.Drawing.Color.Black
        Me.uc32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc32.Location = New System.Drawing.Point(49, 121)
        Me.uc32.Margin = New System.Windows.Forms.Padding(0)
        Me.uc32.Name = "uc32"
        Me.uc32.Size = New System.Drawing.Size(15, 15)
        Me.uc32.TabIndex = 83
        Me.uc32.TabStop = False
        Me.uc32.UseVisualStyleBackColor = False
        'iki32
        Me.iki32.BackColor = System.Drawing.Color.Black
        Me.iki32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki32.Location = New System.Drawing.Point(34, 121)
        Me.iki32.Margin = New System.Windows.Forms.Padding(0)
        Me.iki32.Name = "iki32"
        Me.iki32.Size = New System.Drawing.Size(15, 15)
        Me.iki32.TabIndex = 82
        Me.iki32.TabStop = False
        Me.iki32.UseVisualStyleBackColor = False
        'bir32
        Me.bir32.BackColor = System.Drawing.Color.Black
        Me.bir32.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir32.Location = New System.Drawing.Point(19, 121)
        Me.bir32.Margin = New System.Windows.Forms.Padding(0)
        Me.bir32.Name = "bir32"
        Me.bir32.Size = New System.Drawing.Size(15, 15)
        Me.bir32.TabIndex = 81
        Me.bir32.TabStop = False
        Me.bir32.UseVisualStyleBackColor = False
        'onalti16
        Me.onalti16.BackColor = System.Drawing.Color.Black
        Me.onalti16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onalti16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onalti16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onalti16.Location = New System.Drawing.Point(244, 106)
        Me.onalti16.Margin = New System.Windows.Forms.Padding(0)
        Me.onalti16.Name = "onalti16"
        Me.onalti16.Size = New System.Drawing.Size(15, 15)
        Me.onalti16.TabIndex = 80
        Me.onalti16.TabStop = False
        Me.onalti16.UseVisualStyleBackColor = False
        'onbes16
        Me.onbes16.BackColor = System.Drawing.Color.Black
        Me.onbes16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbes16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbes16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbes16.Location = New System.Drawing.Point(229, 106)
        Me.onbes16.Margin = New System.Windows.Forms.Padding(0)
        Me.onbes16.Name = "onbes16"
        Me.onbes16.Size = New System.Drawing.Size(15, 15)
        Me.onbes16.TabIndex = 79
        Me.onbes16.TabStop = False
        Me.onbes16.UseVisualStyleBackColor = False
        'ondort16
        Me.ondort16.BackColor = System.Drawing.Color.Black
        Me.ondort16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.ondort16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ondort16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ondort16.Location = New System.Drawing.Point(214, 106)
        Me.ondort16.Margin = New System.Windows.Forms.Padding(0)
        Me.ondort16.Name = "ondort16"
        Me.ondort16.Size = New System.Drawing.Size(15, 15)
        Me.ondort16.TabIndex = 78
        Me.ondort16.TabStop = False
        Me.ondort16.UseVisualStyleBackColor = False
        'onuc16
        Me.onuc16.BackColor = System.Drawing.Color.Black
        Me.onuc16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onuc16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onuc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onuc16.Location = New System.Drawing.Point(199, 106)
        Me.onuc16.Margin = New System.Windows.Forms.Padding(0)
        Me.onuc16.Name = "onuc16"
        Me.onuc16.Size = New System.Drawing.Size(15, 15)
        Me.onuc16.TabIndex = 77
        Me.onuc16.TabStop = False
        Me.onuc16.UseVisualStyleBackColor = False
        'oniki16
        Me.oniki16.BackColor = System.Drawing.Color.Black
        Me.oniki16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.oniki16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.oniki16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.oniki16.Location = New System.Drawing.Point(184, 106)
        Me.oniki16.Margin = New System.Windows.Forms.Padding(0)
        Me.oniki16.Name = "oniki16"
        Me.oniki16.Size = New System.Drawing.Size(15, 15)
        Me.oniki16.TabIndex = 76
        Me.oniki16.TabStop = False
        Me.oniki16.UseVisualStyleBackColor = False
        'onbir16
        Me.onbir16.BackColor = System.Drawing.Color.Black
        Me.onbir16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.onbir16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.onbir16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.onbir16.Location = New System.Drawing.Point(169, 106)
        Me.onbir16.Margin = New System.Windows.Forms.Padding(0)
        Me.onbir16.Name = "onbir16"
        Me.onbir16.Size = New System.Drawing.Size(15, 15)
        Me.onbir16.TabIndex = 75
        Me.onbir16.TabStop = False
        Me.onbir16.UseVisualStyleBackColor = False
        'on16
        Me.on16.BackColor = System.Drawing.Color.Black
        Me.on16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.on16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.on16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.on16.Location = New System.Drawing.Point(154, 106)
        Me.on16.Margin = New System.Windows.Forms.Padding(0)
        Me.on16.Name = "on16"
        Me.on16.Size = New System.Drawing.Size(15, 15)
        Me.on16.TabIndex = 74
        Me.on16.TabStop = False
        Me.on16.UseVisualStyleBackColor = False
        'dokuz16
        Me.dokuz16.BackColor = System.Drawing.Color.Black
        Me.dokuz16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dokuz16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dokuz16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dokuz16.Location = New System.Drawing.Point(139, 106)
        Me.dokuz16.Margin = New System.Windows.Forms.Padding(0)
        Me.dokuz16.Name = "dokuz16"
        Me.dokuz16.Size = New System.Drawing.Size(15, 15)
        Me.dokuz16.TabIndex = 73
        Me.dokuz16.TabStop = False
        Me.dokuz16.UseVisualStyleBackColor = False
        'sekiz16
        Me.sekiz16.BackColor = System.Drawing.Color.Black
        Me.sekiz16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.sekiz16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz16.Location = New System.Drawing.Point(124, 106)
        Me.sekiz16.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz16.Name = "sekiz16"
        Me.sekiz16.Size = New System.Drawing.Size(15, 15)
        Me.sekiz16.TabIndex = 72
        Me.sekiz16.TabStop = False
        Me.sekiz16.UseVisualStyleBackColor = False
        'yedi16
        Me.yedi16.BackColor = System.Drawing.Color.Black
        Me.yedi16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.yedi16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi16.Location = New System.Drawing.Point(109, 106)
        Me.yedi16.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi16.Name = "yedi16"
        Me.yedi16.Size = New System.Drawing.Size(15, 15)
        Me.yedi16.TabIndex = 71
        Me.yedi16.TabStop = False
        Me.yedi16.UseVisualStyleBackColor = False
        'alti16
        Me.alti16.BackColor = System.Drawing.Color.Black
        Me.alti16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.alti16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti16.Location = New System.Drawing.Point(94, 106)
        Me.alti16.Margin = New System.Windows.Forms.Padding(0)
        Me.alti16.Name = "alti16"
        Me.alti16.Size = New System.Drawing.Size(15, 15)
        Me.alti16.TabIndex = 70
        Me.alti16.TabStop = False
        Me.alti16.UseVisualStyleBackColor = False
        'bes16
        Me.bes16.BackColor = System.Drawing.Color.Black
        Me.bes16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bes16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes16.Location = New System.Drawing.Point(79, 106)
        Me.bes16.Margin = New System.Windows.Forms.Padding(0)
        Me.bes16.Name = "bes16"
        Me.bes16.Size = New System.Drawing.Size(15, 15)
        Me.bes16.TabIndex = 69
        Me.bes16.TabStop = False
        Me.bes16.UseVisualStyleBackColor = False
        'dort16
        Me.dort16.BackColor = System.Drawing.Color.Black
        Me.dort16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.dort16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort16.Location = New System.Drawing.Point(64, 106)
        Me.dort16.Margin = New System.Windows.Forms.Padding(0)
        Me.dort16.Name = "dort16"
        Me.dort16.Size = New System.Drawing.Size(15, 15)
        Me.dort16.TabIndex = 68
        Me.dort16.TabStop = False
        Me.dort16.UseVisualStyleBackColor = False
        'uc16
        Me.uc16.BackColor = System.Drawing.Color.Black
        Me.uc16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.uc16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc16.Location = New System.Drawing.Point(49, 106)
        Me.uc16.Margin = New System.Windows.Forms.Padding(0)
        Me.uc16.Name = "uc16"
        Me.uc16.Size = New System.Drawing.Size(15, 15)
        Me.uc16.TabIndex = 67
        Me.uc16.TabStop = False
        Me.uc16.UseVisualStyleBackColor = False
        'iki16
        Me.iki16.BackColor = System.Drawing.Color.Black
        Me.iki16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.iki16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki16.Location = New System.Drawing.Point(34, 106)
        Me.iki16.Margin = New System.Windows.Forms.Padding(0)
        Me.iki16.Name = "iki16"
        Me.iki16.Size = New System.Drawing.Size(15, 15)
        Me.iki16.TabIndex = 66
        Me.iki16.TabStop = False
        Me.iki16.UseVisualStyleBackColor = False
        'bir16
        Me.bir16.BackColor = System.Drawing.Color.Black
        Me.bir16.BackgroundImage = My.Resources.Resources.dotpasif10
        Me.bir16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir16.Location = New System.Drawing.Point(19, 106)
        Me.bir16.Margin = New System.Windows.Forms.Padding(0)
        Me.bir16.Name = "bir16"
        Me.bir16.Size = New System.Drawing.Size(15, 15)
        Me.bir16.TabIndex = 65
        Me.bir16.TabStop = False
        Me.bir16.UseVisualStyleBackColor = False
        'PictureBox1
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(254, 133)
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 15)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "Hex :"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "Decimal :"
        'TextBox_8x16_hex
        Me.TextBox_8x16_hex.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_8x16_hex.Location = New System.Drawing.Point(12, 266)
        Me.TextBox_8x16_hex.Multiline = True
        Me.TextBox_8x16_hex.Name = "TextBox_8x16_hex"
        Me.TextBox_8x16_hex.ReadOnly = True
        Me.TextBox_8x16_hex.Size = New System.Drawing.Size(347, 40)
        Me.TextBox_8x16_hex.TabIndex = 176
        'TextBox_8x16_dec
        Me.TextBox_8x16_dec.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_8x16_dec.Location = New System.Drawing.Point(12, 207)
        Me.TextBox_8x16_dec.Multiline = True
        Me.TextBox_8x16_dec.Name = "TextBox_8x16_dec"
        Me.TextBox_8x16_dec.ReadOnly = True
        Me.TextBox_8x16_dec.Size = New System.Drawing.Size(347, 40)
        Me.TextBox_8x16_dec.TabIndex = 175
        'butontersle_8x16
        Me.butontersle_8x16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butontersle_8x16.Location = New System.Drawing.Point(284, 142)
        Me.butontersle_8x16.Name = "butontersle_8x16"
        Me.butontersle_8x16.Size = New System.Drawing.Size(115, 30)
        Me.butontersle_8x16.TabIndex = 181
        Me.butontersle_8x16.Text = "Hepsini Tersle"
        Me.butontersle_8x16.UseCompatibleTextRendering = True
        Me.butontersle_8x16.UseVisualStyleBackColor = True
        'butonkarart_8x16
        Me.butonkarart_8x16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butonkarart_8x16.Location = New System.Drawing.Point(284, 106)
        Me.butonkarart_8x16.Name = "butonkarart_8x16"
        Me.butonkarart_8x16.Size = New System.Drawing.Size(115, 30)
        Me.butonkarart_8x16.TabIndex = 180
        Me.butonkarart_8x16.Text = "Hepsini Karart"
        Me.butonkarart_8x16.UseCompatibleTextRendering = True
        Me.butonkarart_8x16.UseVisualStyleBackColor = True
        'butontemizle_8x16
        Me.butontemizle_8x16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butontemizle_8x16.Location = New System.Drawing.Point(284, 70)
        Me.butontemizle_8x16.Name = "butontemizle_8x16"
        Me.butontemizle_8x16.Size = New System.Drawing.Size(115, 30)
        Me.butontemizle_8x16.TabIndex = 179
        Me.butontemizle_8x16.Text = "Hepsini Temizle"
        Me.butontemizle_8x16.UseCompatibleTextRendering = True
        Me.butontemizle_8x16.UseVisualStyleBackColor = True
        'Button_decimal_kopyala
        Me.Button_decimal_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_decimal_kopyala.Location = New System.Drawing.Point(368, 213)
        Me.Button_decimal_kopyala.Name = "Button_decimal_kopyala"
        Me.Button_decimal_kopyala.Size = New System.Drawing.Size(36, 30)
        Me.Button_decimal_kopyala.TabIndex = 182
        Me.ToolTip1.SetToolTip(Me.Button_decimal_kopyala, "Kopyala..")
        Me.Button_decimal_kopyala.UseVisualStyleBackColor = True
        'Button_hex_kopyala
        Me.Button_hex_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_hex_kopyala.Location = New System.Drawing.Point(368, 272)
        Me.Button_hex_kopyala.Name = "Button_hex_kopyala"
        Me.Button_hex_kopyala.Size = New System.Drawing.Size(36, 30)
        Me.Button_hex_kopyala.TabIndex = 183
        Me.ToolTip1.SetToolTip(Me.Button_hex_kopyala, "Kopyala..")
        Me.Button_hex_kopyala.UseVisualStyleBackColor = True
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BilgiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(414, 24)
        Me.MenuStrip1.TabIndex = 184
        Me.MenuStrip1.Text = "MenuStrip1"
        'BilgiToolStripMenuItem
        Me.BilgiToolStripMenuItem.Name = "BilgiToolStripMenuItem"
        Me.BilgiToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.BilgiToolStripMenuItem.Text = "Bilgi"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(305, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 32)
        Me.Label3.TabIndex = 185
        Me.Label3.Text = "8x16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DotMatrix"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ToolTip1
        Me.ToolTip1.IsBalloon = True
        'Form_dotmatris_8x16
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 318)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button_hex_kopyala)
        Me.Controls.Add(Me.Button_decimal_kopyala)
        Me.Controls.Add(Me.butontersle_8x16)
        Me.Controls.Add(Me.butonkarart_8x16)
        Me.Controls.Add(Me.butontemizle_8x16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_8x16_hex)
        Me.Controls.Add(Me.TextBox_8x16_dec)
        Me.Controls.Add(Me.onalti128)
        Me.Controls.Add(Me.onbes128)
        Me.Controls.Add(Me.ondort128)
        Me.Controls.Add(Me.onuc128)
        Me.Controls.Add(Me.oniki128)
        Me.Controls.Add(Me.onbir128)
        Me.Controls.Add(Me.on128)
        Me.Controls.Add(Me.dokuz128)
        Me.Controls.Add(Me.sekiz128)
        Me.Controls.Add(Me.yedi128)
        Me.Controls.Add(Me.alti128)
        Me.Controls.Add(Me.bes128)
        Me.Controls.Add(Me.dort128)
        Me.Controls.Add(Me.uc128)
        Me.Controls.Add(Me.iki128)
        Me.Controls.Add(Me.bir128)
        Me.Controls.Add(Me.onalti64)
        Me.Controls.Add(Me.onbes64)
        Me.Controls.Add(Me.ondort64)
        Me.Controls.Add(Me.onuc64)
        Me.Controls.Add(Me.oniki64)
        Me.Controls.Add(Me.onbir64)
        Me.Controls.Add(Me.on64)
        Me.Controls.Add(Me.dokuz64)
        Me.Controls.Add(Me.sekiz64)
        Me.Controls.Add(Me.yedi64)
        Me.Controls.Add(Me.alti64)
        Me.Controls.Add(Me.bes64)
        Me.Controls.Add(Me.dort64)
        Me.Controls.Add(Me.uc64)
        Me.Controls.Add(Me.iki64)
        Me.Controls.Add(Me.bir64)
        Me.Controls.Add(Me.onalti32)
        Me.Controls.Add(Me.onbes32)
        Me.Controls.Add(Me.ondort32)
        Me.Controls.Add(Me.onuc32)
        Me.Controls.Add(Me.oniki32)
        Me.Controls.Add(Me.onbir32)
        Me.Controls.Add(Me.on32)
        Me.Controls.Add(Me.dokuz32)
        Me.Controls.Add(Me.sekiz32)
        Me.Controls.Add(Me.yedi32)
        Me.Controls.Add(Me.alti32)
        Me.Controls.Add(Me.bes32)
        Me.Controls.Add(Me.dort32)
        Me.Controls.Add(Me.uc32)
        Me.Controls.Add(Me.iki32)
        Me.Controls.Add(Me.bir32)
        Me.Controls.Add(Me.onalti16)
        Me.Controls.Add(Me.onbes16)
        Me.Controls.Add(Me.ondort16)
        Me.Controls.Add(Me.onuc16)
        Me.Controls.Add(Me.oniki16)
        Me.Controls.Add(Me.onbir16)
        Me.Controls.Add(Me.on16)
        Me.Controls.Add(Me.dokuz16)
        Me.Controls.Add(Me.sekiz16)
        Me.Controls.Add(Me.yedi16)
        Me.Controls.Add(Me.alti16)
        Me.Controls.Add(Me.bes16)
        Me.Controls.Add(Me.dort16)
        Me.Controls.Add(Me.uc16)
        Me.Controls.Add(Me.iki16)
        Me.Controls.Add(Me.bir16)
        Me.Controls.Add(Me.onalti8)
        Me.Controls.Add(Me.onbes8)
        Me.Controls.Add(Me.ondort8)
        Me.Controls.Add(Me.onuc8)
        Me.Controls.Add(Me.oniki8)
        Me.Controls.Add(Me.onbir8)
        Me.Controls.Add(Me.on8)
        Me.Controls.Add(Me.dokuz8)
        Me.Controls.Add(Me.sekiz8)
        Me.Controls.Add(Me.yedi8)
        Me.Controls.Add(Me.alti8)
        Me.Controls.Add(Me.bes8)
        Me.Controls.Add(Me.dort8)
        Me.Controls.Add(Me.uc8)
        Me.Controls.Add(Me.iki8)
        Me.Controls.Add(Me.bir8)
        Me.Controls.Add(Me.onalti4)
        Me.Controls.Add(Me.onbes4)
        Me.Controls.Add(Me.ondort4)
        Me.Controls.Add(Me.onuc4)
        Me.Controls.Add(Me.oniki4)
        Me.Controls.Add(Me.onbir4)
        Me.Controls.Add(Me.on4)
        Me.Controls.Add(Me.dokuz4)
        Me.Controls.Add(Me.sekiz4)
        Me.Controls.Add(Me.yedi4)
        Me.Controls.Add(Me.alti4)
        Me.Controls.Add(Me.bes4)
        Me.Controls.Add(Me.dort4)
        Me.Controls.Add(Me.uc4)
        Me.Controls.Add(Me.iki4)
        Me.Controls.Add(Me.bir4)
        Me.Controls.Add(Me.onalti2)
        Me.Controls.Add(Me.onbes2)
        Me.Controls.Add(Me.ondort2)
        Me.Controls.Add(Me.onuc2)
        Me.Controls.Add(Me.oniki2)
        Me.Controls.Add(Me.onbir2)
        Me.Controls.Add(Me.on2)
        Me.Controls.Add(Me.dokuz2)
        Me.Controls.Add(Me.sekiz2)
        Me.Controls.Add(Me.yedi2)
        Me.Controls.Add(Me.alti2)
        Me.Controls.Add(Me.bes2)
        Me.Controls.Add(Me.dort2)
        Me.Controls.Add(Me.uc2)
        Me.Controls.Add(Me.iki2)
        Me.Controls.Add(Me.bir2)
        Me.Controls.Add(Me.onalti0)
        Me.Controls.Add(Me.onbes0)
        Me.Controls.Add(Me.ondort0)
        Me.Controls.Add(Me.onuc0)
        Me.Controls.Add(Me.oniki0)
        Me.Controls.Add(Me.onbir0)
        Me.Controls.Add(Me.on0)
        Me.Controls.Add(Me.dokuz0)
        Me.Controls.Add(Me.sekiz0)
        Me.Controls.Add(Me.yedi0)
        Me.Controls.Add(Me.alti0)
        Me.Controls.Add(Me.bes0)
        Me.Controls.Add(Me.dort0)
        Me.Controls.Add(Me.uc0)
        Me.Controls.Add(Me.iki0)
        Me.Controls.Add(Me.bir0)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form_dotmatris_8x16"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "8x16 DotMatrix KarakterMatik - RALNEZO"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
