<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_dot_matrix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_dot_matrix))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.butontersle = New System.Windows.Forms.Button()
        Me.butonkarart = New System.Windows.Forms.Button()
        Me.butontemizle = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BilgiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sekiz127 = New System.Windows.Forms.Button()
        Me.sekiz64 = New System.Windows.Forms.Button()
        Me.sekiz32 = New System.Windows.Forms.Button()
        Me.sekiz16 = New System.Windows.Forms.Button()
        Me.sekiz8 = New System.Windows.Forms.Button()
        Me.sekiz4 = New System.Windows.Forms.Button()
        Me.sekiz2 = New System.Windows.Forms.Button()
        Me.sekiz0 = New System.Windows.Forms.Button()
        Me.yedi127 = New System.Windows.Forms.Button()
        Me.yedi64 = New System.Windows.Forms.Button()
        Me.yedi32 = New System.Windows.Forms.Button()
        Me.yedi16 = New System.Windows.Forms.Button()
        Me.yedi8 = New System.Windows.Forms.Button()
        Me.yedi4 = New System.Windows.Forms.Button()
        Me.yedi2 = New System.Windows.Forms.Button()
        Me.yedi0 = New System.Windows.Forms.Button()
        Me.alti127 = New System.Windows.Forms.Button()
        Me.alti64 = New System.Windows.Forms.Button()
        Me.alti32 = New System.Windows.Forms.Button()
        Me.alti16 = New System.Windows.Forms.Button()
        Me.alti8 = New System.Windows.Forms.Button()
        Me.alti4 = New System.Windows.Forms.Button()
        Me.alti2 = New System.Windows.Forms.Button()
        Me.alti0 = New System.Windows.Forms.Button()
        Me.bes127 = New System.Windows.Forms.Button()
        Me.dort127 = New System.Windows.Forms.Button()
        Me.uc127 = New System.Windows.Forms.Button()
        Me.iki127 = New System.Windows.Forms.Button()
        Me.bir127 = New System.Windows.Forms.Button()
        Me.bes64 = New System.Windows.Forms.Button()
        Me.dort64 = New System.Windows.Forms.Button()
        Me.uc64 = New System.Windows.Forms.Button()
        Me.iki64 = New System.Windows.Forms.Button()
        Me.bir64 = New System.Windows.Forms.Button()
        Me.bes32 = New System.Windows.Forms.Button()
        Me.dort32 = New System.Windows.Forms.Button()
        Me.uc32 = New System.Windows.Forms.Button()
        Me.iki32 = New System.Windows.Forms.Button()
        Me.bir32 = New System.Windows.Forms.Button()
        Me.bes16 = New System.Windows.Forms.Button()
        Me.dort16 = New System.Windows.Forms.Button()
        Me.uc16 = New System.Windows.Forms.Button()
        Me.iki16 = New System.Windows.Forms.Button()
        Me.bir16 = New System.Windows.Forms.Button()
        Me.bes8 = New System.Windows.Forms.Button()
        Me.dort8 = New System.Windows.Forms.Button()
        Me.uc8 = New System.Windows.Forms.Button()
        Me.iki8 = New System.Windows.Forms.Button()
        Me.bir8 = New System.Windows.Forms.Button()
        Me.bes4 = New System.Windows.Forms.Button()
        Me.dort4 = New System.Windows.Forms.Button()
        Me.uc4 = New System.Windows.Forms.Button()
        Me.iki4 = New System.Windows.Forms.Button()
        Me.bir4 = New System.Windows.Forms.Button()
        Me.bes2 = New System.Windows.Forms.Button()
        Me.dort2 = New System.Windows.Forms.Button()
        Me.uc2 = New System.Windows.Forms.Button()
        Me.iki2 = New System.Windows.Forms.Button()
        Me.bir2 = New System.Windows.Forms.Button()
        Me.bes0 = New System.Windows.Forms.Button()
        Me.dort0 = New System.Windows.Forms.Button()
        Me.uc0 = New System.Windows.Forms.Button()
        Me.iki0 = New System.Windows.Forms.Button()
        Me.bir0 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(253, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 58)
        Me.Label3.TabIndex = 178
        Me.Label3.Text = "8x8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DotMatrix"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'butontersle
        '
        Me.butontersle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butontersle.Location = New System.Drawing.Point(262, 242)
        Me.butontersle.Name = "butontersle"
        Me.butontersle.Size = New System.Drawing.Size(115, 30)
        Me.butontersle.TabIndex = 177
        Me.butontersle.Text = "Hepsini Tersle"
        Me.butontersle.UseCompatibleTextRendering = True
        Me.butontersle.UseVisualStyleBackColor = True
        '
        'butonkarart
        '
        Me.butonkarart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butonkarart.Location = New System.Drawing.Point(262, 206)
        Me.butonkarart.Name = "butonkarart"
        Me.butonkarart.Size = New System.Drawing.Size(115, 30)
        Me.butonkarart.TabIndex = 176
        Me.butonkarart.Text = "Hepsini Karart"
        Me.butonkarart.UseCompatibleTextRendering = True
        Me.butonkarart.UseVisualStyleBackColor = True
        '
        'butontemizle
        '
        Me.butontemizle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butontemizle.Location = New System.Drawing.Point(262, 170)
        Me.butontemizle.Name = "butontemizle"
        Me.butontemizle.Size = New System.Drawing.Size(115, 30)
        Me.butontemizle.TabIndex = 175
        Me.butontemizle.Text = "Hepsini Temizle"
        Me.butontemizle.UseCompatibleTextRendering = True
        Me.butontemizle.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 327)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 15)
        Me.Label2.TabIndex = 174
        Me.Label2.Text = "Hex :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 284)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Decimal :"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(15, 345)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(362, 22)
        Me.TextBox2.TabIndex = 172
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(15, 302)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(362, 22)
        Me.TextBox1.TabIndex = 171
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BilgiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(390, 24)
        Me.MenuStrip1.TabIndex = 179
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BilgiToolStripMenuItem
        '
        Me.BilgiToolStripMenuItem.Name = "BilgiToolStripMenuItem"
        Me.BilgiToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.BilgiToolStripMenuItem.Text = "Bilgi"
        '
        'sekiz127
        '
        Me.sekiz127.BackColor = System.Drawing.Color.Black
        Me.sekiz127.BackgroundImage = CType(resources.GetObject("sekiz127.BackgroundImage"), System.Drawing.Image)
        Me.sekiz127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz127.FlatAppearance.BorderSize = 0
        Me.sekiz127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz127.Location = New System.Drawing.Point(216, 239)
        Me.sekiz127.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz127.Name = "sekiz127"
        Me.sekiz127.Size = New System.Drawing.Size(28, 28)
        Me.sekiz127.TabIndex = 208
        Me.sekiz127.TabStop = False
        Me.sekiz127.UseVisualStyleBackColor = False
        '
        'sekiz64
        '
        Me.sekiz64.BackColor = System.Drawing.Color.Black
        Me.sekiz64.BackgroundImage = CType(resources.GetObject("sekiz64.BackgroundImage"), System.Drawing.Image)
        Me.sekiz64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz64.FlatAppearance.BorderSize = 0
        Me.sekiz64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz64.Location = New System.Drawing.Point(216, 211)
        Me.sekiz64.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz64.Name = "sekiz64"
        Me.sekiz64.Size = New System.Drawing.Size(28, 28)
        Me.sekiz64.TabIndex = 207
        Me.sekiz64.TabStop = False
        Me.sekiz64.UseVisualStyleBackColor = False
        '
        'sekiz32
        '
        Me.sekiz32.BackColor = System.Drawing.Color.Black
        Me.sekiz32.BackgroundImage = CType(resources.GetObject("sekiz32.BackgroundImage"), System.Drawing.Image)
        Me.sekiz32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz32.FlatAppearance.BorderSize = 0
        Me.sekiz32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz32.Location = New System.Drawing.Point(216, 183)
        Me.sekiz32.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz32.Name = "sekiz32"
        Me.sekiz32.Size = New System.Drawing.Size(28, 28)
        Me.sekiz32.TabIndex = 206
        Me.sekiz32.TabStop = False
        Me.sekiz32.UseVisualStyleBackColor = False
        '
        'sekiz16
        '
        Me.sekiz16.BackColor = System.Drawing.Color.Black
        Me.sekiz16.BackgroundImage = CType(resources.GetObject("sekiz16.BackgroundImage"), System.Drawing.Image)
        Me.sekiz16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz16.FlatAppearance.BorderSize = 0
        Me.sekiz16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz16.Location = New System.Drawing.Point(216, 155)
        Me.sekiz16.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz16.Name = "sekiz16"
        Me.sekiz16.Size = New System.Drawing.Size(28, 28)
        Me.sekiz16.TabIndex = 205
        Me.sekiz16.TabStop = False
        Me.sekiz16.UseVisualStyleBackColor = False
        '
        'sekiz8
        '
        Me.sekiz8.BackColor = System.Drawing.Color.Black
        Me.sekiz8.BackgroundImage = CType(resources.GetObject("sekiz8.BackgroundImage"), System.Drawing.Image)
        Me.sekiz8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz8.FlatAppearance.BorderSize = 0
        Me.sekiz8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz8.Location = New System.Drawing.Point(216, 127)
        Me.sekiz8.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz8.Name = "sekiz8"
        Me.sekiz8.Size = New System.Drawing.Size(28, 28)
        Me.sekiz8.TabIndex = 204
        Me.sekiz8.TabStop = False
        Me.sekiz8.UseVisualStyleBackColor = False
        '
        'sekiz4
        '
        Me.sekiz4.BackColor = System.Drawing.Color.Black
        Me.sekiz4.BackgroundImage = CType(resources.GetObject("sekiz4.BackgroundImage"), System.Drawing.Image)
        Me.sekiz4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz4.FlatAppearance.BorderSize = 0
        Me.sekiz4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz4.Location = New System.Drawing.Point(216, 99)
        Me.sekiz4.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz4.Name = "sekiz4"
        Me.sekiz4.Size = New System.Drawing.Size(28, 28)
        Me.sekiz4.TabIndex = 203
        Me.sekiz4.TabStop = False
        Me.sekiz4.UseVisualStyleBackColor = False
        '
        'sekiz2
        '
        Me.sekiz2.BackColor = System.Drawing.Color.Black
        Me.sekiz2.BackgroundImage = CType(resources.GetObject("sekiz2.BackgroundImage"), System.Drawing.Image)
        Me.sekiz2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz2.FlatAppearance.BorderSize = 0
        Me.sekiz2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz2.Location = New System.Drawing.Point(216, 71)
        Me.sekiz2.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz2.Name = "sekiz2"
        Me.sekiz2.Size = New System.Drawing.Size(28, 28)
        Me.sekiz2.TabIndex = 202
        Me.sekiz2.TabStop = False
        Me.sekiz2.UseVisualStyleBackColor = False
        '
        'sekiz0
        '
        Me.sekiz0.BackColor = System.Drawing.Color.Black
        Me.sekiz0.BackgroundImage = CType(resources.GetObject("sekiz0.BackgroundImage"), System.Drawing.Image)
        Me.sekiz0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.sekiz0.FlatAppearance.BorderSize = 0
        Me.sekiz0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sekiz0.Location = New System.Drawing.Point(216, 43)
        Me.sekiz0.Margin = New System.Windows.Forms.Padding(0)
        Me.sekiz0.Name = "sekiz0"
        Me.sekiz0.Size = New System.Drawing.Size(28, 28)
        Me.sekiz0.TabIndex = 201
        Me.sekiz0.TabStop = False
        Me.sekiz0.UseVisualStyleBackColor = False
        '
        'yedi127
        '
        Me.yedi127.BackColor = System.Drawing.Color.Black
        Me.yedi127.BackgroundImage = CType(resources.GetObject("yedi127.BackgroundImage"), System.Drawing.Image)
        Me.yedi127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi127.FlatAppearance.BorderSize = 0
        Me.yedi127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi127.Location = New System.Drawing.Point(188, 239)
        Me.yedi127.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi127.Name = "yedi127"
        Me.yedi127.Size = New System.Drawing.Size(28, 28)
        Me.yedi127.TabIndex = 200
        Me.yedi127.TabStop = False
        Me.yedi127.UseVisualStyleBackColor = False
        '
        'yedi64
        '
        Me.yedi64.BackColor = System.Drawing.Color.Black
        Me.yedi64.BackgroundImage = CType(resources.GetObject("yedi64.BackgroundImage"), System.Drawing.Image)
        Me.yedi64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi64.FlatAppearance.BorderSize = 0
        Me.yedi64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi64.Location = New System.Drawing.Point(188, 211)
        Me.yedi64.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi64.Name = "yedi64"
        Me.yedi64.Size = New System.Drawing.Size(28, 28)
        Me.yedi64.TabIndex = 199
        Me.yedi64.TabStop = False
        Me.yedi64.UseVisualStyleBackColor = False
        '
        'yedi32
        '
        Me.yedi32.BackColor = System.Drawing.Color.Black
        Me.yedi32.BackgroundImage = CType(resources.GetObject("yedi32.BackgroundImage"), System.Drawing.Image)
        Me.yedi32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi32.FlatAppearance.BorderSize = 0
        Me.yedi32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi32.Location = New System.Drawing.Point(188, 183)
        Me.yedi32.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi32.Name = "yedi32"
        Me.yedi32.Size = New System.Drawing.Size(28, 28)
        Me.yedi32.TabIndex = 198
        Me.yedi32.TabStop = False
        Me.yedi32.UseVisualStyleBackColor = False
        '
        'yedi16
        '
        Me.yedi16.BackColor = System.Drawing.Color.Black
        Me.yedi16.BackgroundImage = CType(resources.GetObject("yedi16.BackgroundImage"), System.Drawing.Image)
        Me.yedi16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi16.FlatAppearance.BorderSize = 0
        Me.yedi16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi16.Location = New System.Drawing.Point(188, 155)
        Me.yedi16.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi16.Name = "yedi16"
        Me.yedi16.Size = New System.Drawing.Size(28, 28)
        Me.yedi16.TabIndex = 197
        Me.yedi16.TabStop = False
        Me.yedi16.UseVisualStyleBackColor = False
        '
        'yedi8
        '
        Me.yedi8.BackColor = System.Drawing.Color.Black
        Me.yedi8.BackgroundImage = CType(resources.GetObject("yedi8.BackgroundImage"), System.Drawing.Image)
        Me.yedi8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi8.FlatAppearance.BorderSize = 0
        Me.yedi8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi8.Location = New System.Drawing.Point(188, 127)
        Me.yedi8.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi8.Name = "yedi8"
        Me.yedi8.Size = New System.Drawing.Size(28, 28)
        Me.yedi8.TabIndex = 196
        Me.yedi8.TabStop = False
        Me.yedi8.UseVisualStyleBackColor = False
        '
        'yedi4
        '
        Me.yedi4.BackColor = System.Drawing.Color.Black
        Me.yedi4.BackgroundImage = CType(resources.GetObject("yedi4.BackgroundImage"), System.Drawing.Image)
        Me.yedi4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi4.FlatAppearance.BorderSize = 0
        Me.yedi4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi4.Location = New System.Drawing.Point(188, 99)
        Me.yedi4.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi4.Name = "yedi4"
        Me.yedi4.Size = New System.Drawing.Size(28, 28)
        Me.yedi4.TabIndex = 195
        Me.yedi4.TabStop = False
        Me.yedi4.UseVisualStyleBackColor = False
        '
        'yedi2
        '
        Me.yedi2.BackColor = System.Drawing.Color.Black
        Me.yedi2.BackgroundImage = CType(resources.GetObject("yedi2.BackgroundImage"), System.Drawing.Image)
        Me.yedi2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi2.FlatAppearance.BorderSize = 0
        Me.yedi2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi2.Location = New System.Drawing.Point(188, 71)
        Me.yedi2.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi2.Name = "yedi2"
        Me.yedi2.Size = New System.Drawing.Size(28, 28)
        Me.yedi2.TabIndex = 194
        Me.yedi2.TabStop = False
        Me.yedi2.UseVisualStyleBackColor = False
        '
        'yedi0
        '
        Me.yedi0.BackColor = System.Drawing.Color.Black
        Me.yedi0.BackgroundImage = CType(resources.GetObject("yedi0.BackgroundImage"), System.Drawing.Image)
        Me.yedi0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.yedi0.FlatAppearance.BorderSize = 0
        Me.yedi0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yedi0.Location = New System.Drawing.Point(188, 43)
        Me.yedi0.Margin = New System.Windows.Forms.Padding(0)
        Me.yedi0.Name = "yedi0"
        Me.yedi0.Size = New System.Drawing.Size(28, 28)
        Me.yedi0.TabIndex = 193
        Me.yedi0.TabStop = False
        Me.yedi0.UseVisualStyleBackColor = False
        '
        'alti127
        '
        Me.alti127.BackColor = System.Drawing.Color.Black
        Me.alti127.BackgroundImage = CType(resources.GetObject("alti127.BackgroundImage"), System.Drawing.Image)
        Me.alti127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti127.FlatAppearance.BorderSize = 0
        Me.alti127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti127.Location = New System.Drawing.Point(160, 239)
        Me.alti127.Margin = New System.Windows.Forms.Padding(0)
        Me.alti127.Name = "alti127"
        Me.alti127.Size = New System.Drawing.Size(28, 28)
        Me.alti127.TabIndex = 192
        Me.alti127.TabStop = False
        Me.alti127.UseVisualStyleBackColor = False
        '
        'alti64
        '
        Me.alti64.BackColor = System.Drawing.Color.Black
        Me.alti64.BackgroundImage = CType(resources.GetObject("alti64.BackgroundImage"), System.Drawing.Image)
        Me.alti64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti64.FlatAppearance.BorderSize = 0
        Me.alti64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti64.Location = New System.Drawing.Point(160, 211)
        Me.alti64.Margin = New System.Windows.Forms.Padding(0)
        Me.alti64.Name = "alti64"
        Me.alti64.Size = New System.Drawing.Size(28, 28)
        Me.alti64.TabIndex = 191
        Me.alti64.TabStop = False
        Me.alti64.UseVisualStyleBackColor = False
        '
        'alti32
        '
        Me.alti32.BackColor = System.Drawing.Color.Black
        Me.alti32.BackgroundImage = CType(resources.GetObject("alti32.BackgroundImage"), System.Drawing.Image)
        Me.alti32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti32.FlatAppearance.BorderSize = 0
        Me.alti32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti32.Location = New System.Drawing.Point(160, 183)
        Me.alti32.Margin = New System.Windows.Forms.Padding(0)
        Me.alti32.Name = "alti32"
        Me.alti32.Size = New System.Drawing.Size(28, 28)
        Me.alti32.TabIndex = 190
        Me.alti32.TabStop = False
        Me.alti32.UseVisualStyleBackColor = False
        '
        'alti16
        '
        Me.alti16.BackColor = System.Drawing.Color.Black
        Me.alti16.BackgroundImage = CType(resources.GetObject("alti16.BackgroundImage"), System.Drawing.Image)
        Me.alti16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti16.FlatAppearance.BorderSize = 0
        Me.alti16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti16.Location = New System.Drawing.Point(160, 155)
        Me.alti16.Margin = New System.Windows.Forms.Padding(0)
        Me.alti16.Name = "alti16"
        Me.alti16.Size = New System.Drawing.Size(28, 28)
        Me.alti16.TabIndex = 189
        Me.alti16.TabStop = False
        Me.alti16.UseVisualStyleBackColor = False
        '
        'alti8
        '
        Me.alti8.BackColor = System.Drawing.Color.Black
        Me.alti8.BackgroundImage = CType(resources.GetObject("alti8.BackgroundImage"), System.Drawing.Image)
        Me.alti8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti8.FlatAppearance.BorderSize = 0
        Me.alti8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti8.Location = New System.Drawing.Point(160, 127)
        Me.alti8.Margin = New System.Windows.Forms.Padding(0)
        Me.alti8.Name = "alti8"
        Me.alti8.Size = New System.Drawing.Size(28, 28)
        Me.alti8.TabIndex = 188
        Me.alti8.TabStop = False
        Me.alti8.UseVisualStyleBackColor = False
        '
        'alti4
        '
        Me.alti4.BackColor = System.Drawing.Color.Black
        Me.alti4.BackgroundImage = CType(resources.GetObject("alti4.BackgroundImage"), System.Drawing.Image)
        Me.alti4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti4.FlatAppearance.BorderSize = 0
        Me.alti4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti4.Location = New System.Drawing.Point(160, 99)
        Me.alti4.Margin = New System.Windows.Forms.Padding(0)
        Me.alti4.Name = "alti4"
        Me.alti4.Size = New System.Drawing.Size(28, 28)
        Me.alti4.TabIndex = 187
        Me.alti4.TabStop = False
        Me.alti4.UseVisualStyleBackColor = False
        '
        'alti2
        '
        Me.alti2.BackColor = System.Drawing.Color.Black
        Me.alti2.BackgroundImage = CType(resources.GetObject("alti2.BackgroundImage"), System.Drawing.Image)
        Me.alti2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti2.FlatAppearance.BorderSize = 0
        Me.alti2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti2.Location = New System.Drawing.Point(160, 71)
        Me.alti2.Margin = New System.Windows.Forms.Padding(0)
        Me.alti2.Name = "alti2"
        Me.alti2.Size = New System.Drawing.Size(28, 28)
        Me.alti2.TabIndex = 186
        Me.alti2.TabStop = False
        Me.alti2.UseVisualStyleBackColor = False
        '
        'alti0
        '
        Me.alti0.BackColor = System.Drawing.Color.Black
        Me.alti0.BackgroundImage = CType(resources.GetObject("alti0.BackgroundImage"), System.Drawing.Image)
        Me.alti0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.alti0.FlatAppearance.BorderSize = 0
        Me.alti0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alti0.Location = New System.Drawing.Point(160, 43)
        Me.alti0.Margin = New System.Windows.Forms.Padding(0)
        Me.alti0.Name = "alti0"
        Me.alti0.Size = New System.Drawing.Size(28, 28)
        Me.alti0.TabIndex = 185
        Me.alti0.TabStop = False
        Me.alti0.UseVisualStyleBackColor = False
        '
        'bes127
        '
        Me.bes127.BackColor = System.Drawing.Color.Black
        Me.bes127.BackgroundImage = CType(resources.GetObject("bes127.BackgroundImage"), System.Drawing.Image)
        Me.bes127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes127.FlatAppearance.BorderSize = 0
        Me.bes127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes127.Location = New System.Drawing.Point(132, 239)
        Me.bes127.Margin = New System.Windows.Forms.Padding(0)
        Me.bes127.Name = "bes127"
        Me.bes127.Size = New System.Drawing.Size(28, 28)
        Me.bes127.TabIndex = 184
        Me.bes127.TabStop = False
        Me.bes127.UseVisualStyleBackColor = False
        '
        'dort127
        '
        Me.dort127.BackColor = System.Drawing.Color.Black
        Me.dort127.BackgroundImage = CType(resources.GetObject("dort127.BackgroundImage"), System.Drawing.Image)
        Me.dort127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort127.FlatAppearance.BorderSize = 0
        Me.dort127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort127.Location = New System.Drawing.Point(104, 239)
        Me.dort127.Margin = New System.Windows.Forms.Padding(0)
        Me.dort127.Name = "dort127"
        Me.dort127.Size = New System.Drawing.Size(28, 28)
        Me.dort127.TabIndex = 183
        Me.dort127.TabStop = False
        Me.dort127.UseVisualStyleBackColor = False
        '
        'uc127
        '
        Me.uc127.BackColor = System.Drawing.Color.Black
        Me.uc127.BackgroundImage = CType(resources.GetObject("uc127.BackgroundImage"), System.Drawing.Image)
        Me.uc127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc127.FlatAppearance.BorderSize = 0
        Me.uc127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc127.Location = New System.Drawing.Point(76, 239)
        Me.uc127.Margin = New System.Windows.Forms.Padding(0)
        Me.uc127.Name = "uc127"
        Me.uc127.Size = New System.Drawing.Size(28, 28)
        Me.uc127.TabIndex = 182
        Me.uc127.TabStop = False
        Me.uc127.UseVisualStyleBackColor = False
        '
        'iki127
        '
        Me.iki127.BackColor = System.Drawing.Color.Black
        Me.iki127.BackgroundImage = CType(resources.GetObject("iki127.BackgroundImage"), System.Drawing.Image)
        Me.iki127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki127.FlatAppearance.BorderSize = 0
        Me.iki127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki127.Location = New System.Drawing.Point(48, 239)
        Me.iki127.Margin = New System.Windows.Forms.Padding(0)
        Me.iki127.Name = "iki127"
        Me.iki127.Size = New System.Drawing.Size(28, 28)
        Me.iki127.TabIndex = 181
        Me.iki127.TabStop = False
        Me.iki127.UseVisualStyleBackColor = False
        '
        'bir127
        '
        Me.bir127.BackColor = System.Drawing.Color.Black
        Me.bir127.BackgroundImage = CType(resources.GetObject("bir127.BackgroundImage"), System.Drawing.Image)
        Me.bir127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir127.FlatAppearance.BorderSize = 0
        Me.bir127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir127.Location = New System.Drawing.Point(20, 239)
        Me.bir127.Margin = New System.Windows.Forms.Padding(0)
        Me.bir127.Name = "bir127"
        Me.bir127.Size = New System.Drawing.Size(28, 28)
        Me.bir127.TabIndex = 180
        Me.bir127.TabStop = False
        Me.bir127.UseVisualStyleBackColor = False
        '
        'bes64
        '
        Me.bes64.BackColor = System.Drawing.Color.Black
        Me.bes64.BackgroundImage = CType(resources.GetObject("bes64.BackgroundImage"), System.Drawing.Image)
        Me.bes64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes64.FlatAppearance.BorderSize = 0
        Me.bes64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes64.Location = New System.Drawing.Point(132, 211)
        Me.bes64.Margin = New System.Windows.Forms.Padding(0)
        Me.bes64.Name = "bes64"
        Me.bes64.Size = New System.Drawing.Size(28, 28)
        Me.bes64.TabIndex = 169
        Me.bes64.TabStop = False
        Me.bes64.UseVisualStyleBackColor = False
        '
        'dort64
        '
        Me.dort64.BackColor = System.Drawing.Color.Black
        Me.dort64.BackgroundImage = CType(resources.GetObject("dort64.BackgroundImage"), System.Drawing.Image)
        Me.dort64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort64.FlatAppearance.BorderSize = 0
        Me.dort64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort64.Location = New System.Drawing.Point(104, 211)
        Me.dort64.Margin = New System.Windows.Forms.Padding(0)
        Me.dort64.Name = "dort64"
        Me.dort64.Size = New System.Drawing.Size(28, 28)
        Me.dort64.TabIndex = 168
        Me.dort64.TabStop = False
        Me.dort64.UseVisualStyleBackColor = False
        '
        'uc64
        '
        Me.uc64.BackColor = System.Drawing.Color.Black
        Me.uc64.BackgroundImage = CType(resources.GetObject("uc64.BackgroundImage"), System.Drawing.Image)
        Me.uc64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc64.FlatAppearance.BorderSize = 0
        Me.uc64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc64.Location = New System.Drawing.Point(76, 211)
        Me.uc64.Margin = New System.Windows.Forms.Padding(0)
        Me.uc64.Name = "uc64"
        Me.uc64.Size = New System.Drawing.Size(28, 28)
        Me.uc64.TabIndex = 167
        Me.uc64.TabStop = False
        Me.uc64.UseVisualStyleBackColor = False
        '
        'iki64
        '
        Me.iki64.BackColor = System.Drawing.Color.Black
        Me.iki64.BackgroundImage = CType(resources.GetObject("iki64.BackgroundImage"), System.Drawing.Image)
        Me.iki64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki64.FlatAppearance.BorderSize = 0
        Me.iki64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki64.Location = New System.Drawing.Point(48, 211)
        Me.iki64.Margin = New System.Windows.Forms.Padding(0)
        Me.iki64.Name = "iki64"
        Me.iki64.Size = New System.Drawing.Size(28, 28)
        Me.iki64.TabIndex = 166
        Me.iki64.TabStop = False
        Me.iki64.UseVisualStyleBackColor = False
        '
        'bir64
        '
        Me.bir64.BackColor = System.Drawing.Color.Black
        Me.bir64.BackgroundImage = CType(resources.GetObject("bir64.BackgroundImage"), System.Drawing.Image)
        Me.bir64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir64.FlatAppearance.BorderSize = 0
        Me.bir64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir64.Location = New System.Drawing.Point(20, 211)
        Me.bir64.Margin = New System.Windows.Forms.Padding(0)
        Me.bir64.Name = "bir64"
        Me.bir64.Size = New System.Drawing.Size(28, 28)
        Me.bir64.TabIndex = 165
        Me.bir64.TabStop = False
        Me.bir64.UseVisualStyleBackColor = False
        '
        'bes32
        '
        Me.bes32.BackColor = System.Drawing.Color.Black
        Me.bes32.BackgroundImage = CType(resources.GetObject("bes32.BackgroundImage"), System.Drawing.Image)
        Me.bes32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes32.FlatAppearance.BorderSize = 0
        Me.bes32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes32.Location = New System.Drawing.Point(132, 183)
        Me.bes32.Margin = New System.Windows.Forms.Padding(0)
        Me.bes32.Name = "bes32"
        Me.bes32.Size = New System.Drawing.Size(28, 28)
        Me.bes32.TabIndex = 164
        Me.bes32.TabStop = False
        Me.bes32.UseVisualStyleBackColor = False
        '
        'dort32
        '
        Me.dort32.BackColor = System.Drawing.Color.Black
        Me.dort32.BackgroundImage = CType(resources.GetObject("dort32.BackgroundImage"), System.Drawing.Image)
        Me.dort32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort32.FlatAppearance.BorderSize = 0
        Me.dort32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort32.Location = New System.Drawing.Point(104, 183)
        Me.dort32.Margin = New System.Windows.Forms.Padding(0)
        Me.dort32.Name = "dort32"
        Me.dort32.Size = New System.Drawing.Size(28, 28)
        Me.dort32.TabIndex = 163
        Me.dort32.TabStop = False
        Me.dort32.UseVisualStyleBackColor = False
        '
        'uc32
        '
        Me.uc32.BackColor = System.Drawing.Color.Black
        Me.uc32.BackgroundImage = CType(resources.GetObject("uc32.BackgroundImage"), System.Drawing.Image)
        Me.uc32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc32.FlatAppearance.BorderSize = 0
        Me.uc32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc32.Location = New System.Drawing.Point(76, 183)
        Me.uc32.Margin = New System.Windows.Forms.Padding(0)
        Me.uc32.Name = "uc32"
        Me.uc32.Size = New System.Drawing.Size(28, 28)
        Me.uc32.TabIndex = 162
        Me.uc32.TabStop = False
        Me.uc32.UseVisualStyleBackColor = False
        '
        'iki32
        '
        Me.iki32.BackColor = System.Drawing.Color.Black
        Me.iki32.BackgroundImage = CType(resources.GetObject("iki32.BackgroundImage"), System.Drawing.Image)
        Me.iki32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki32.FlatAppearance.BorderSize = 0
        Me.iki32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki32.Location = New System.Drawing.Point(48, 183)
        Me.iki32.Margin = New System.Windows.Forms.Padding(0)
        Me.iki32.Name = "iki32"
        Me.iki32.Size = New System.Drawing.Size(28, 28)
        Me.iki32.TabIndex = 161
        Me.iki32.TabStop = False
        Me.iki32.UseVisualStyleBackColor = False
        '
        'bir32
        '
        Me.bir32.BackColor = System.Drawing.Color.Black
        Me.bir32.BackgroundImage = CType(resources.GetObject("bir32.BackgroundImage"), System.Drawing.Image)
        Me.bir32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir32.FlatAppearance.BorderSize = 0
        Me.bir32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir32.Location = New System.Drawing.Point(20, 183)
        Me.bir32.Margin = New System.Windows.Forms.Padding(0)
        Me.bir32.Name = "bir32"
        Me.bir32.Size = New System.Drawing.Size(28, 28)
        Me.bir32.TabIndex = 160
        Me.bir32.TabStop = False
        Me.bir32.UseVisualStyleBackColor = False
        '
        'bes16
        '
        Me.bes16.BackColor = System.Drawing.Color.Black
        Me.bes16.BackgroundImage = CType(resources.GetObject("bes16.BackgroundImage"), System.Drawing.Image)
        Me.bes16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes16.FlatAppearance.BorderSize = 0
        Me.bes16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes16.Location = New System.Drawing.Point(132, 155)
        Me.bes16.Margin = New System.Windows.Forms.Padding(0)
        Me.bes16.Name = "bes16"
        Me.bes16.Size = New System.Drawing.Size(28, 28)
        Me.bes16.TabIndex = 159
        Me.bes16.TabStop = False
        Me.bes16.UseVisualStyleBackColor = False
        '
        'dort16
        '
        Me.dort16.BackColor = System.Drawing.Color.Black
        Me.dort16.BackgroundImage = CType(resources.GetObject("dort16.BackgroundImage"), System.Drawing.Image)
        Me.dort16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort16.FlatAppearance.BorderSize = 0
        Me.dort16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort16.Location = New System.Drawing.Point(104, 155)
        Me.dort16.Margin = New System.Windows.Forms.Padding(0)
        Me.dort16.Name = "dort16"
        Me.dort16.Size = New System.Drawing.Size(28, 28)
        Me.dort16.TabIndex = 158
        Me.dort16.TabStop = False
        Me.dort16.UseVisualStyleBackColor = False
        '
        'uc16
        '
        Me.uc16.BackColor = System.Drawing.Color.Black
        Me.uc16.BackgroundImage = CType(resources.GetObject("uc16.BackgroundImage"), System.Drawing.Image)
        Me.uc16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc16.FlatAppearance.BorderSize = 0
        Me.uc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc16.Location = New System.Drawing.Point(76, 155)
        Me.uc16.Margin = New System.Windows.Forms.Padding(0)
        Me.uc16.Name = "uc16"
        Me.uc16.Size = New System.Drawing.Size(28, 28)
        Me.uc16.TabIndex = 157
        Me.uc16.TabStop = False
        Me.uc16.UseVisualStyleBackColor = False
        '
        'iki16
        '
        Me.iki16.BackColor = System.Drawing.Color.Black
        Me.iki16.BackgroundImage = CType(resources.GetObject("iki16.BackgroundImage"), System.Drawing.Image)
        Me.iki16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki16.FlatAppearance.BorderSize = 0
        Me.iki16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki16.Location = New System.Drawing.Point(48, 155)
        Me.iki16.Margin = New System.Windows.Forms.Padding(0)
        Me.iki16.Name = "iki16"
        Me.iki16.Size = New System.Drawing.Size(28, 28)
        Me.iki16.TabIndex = 156
        Me.iki16.TabStop = False
        Me.iki16.UseVisualStyleBackColor = False
        '
        'bir16
        '
        Me.bir16.BackColor = System.Drawing.Color.Black
        Me.bir16.BackgroundImage = CType(resources.GetObject("bir16.BackgroundImage"), System.Drawing.Image)
        Me.bir16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir16.FlatAppearance.BorderSize = 0
        Me.bir16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir16.Location = New System.Drawing.Point(20, 155)
        Me.bir16.Margin = New System.Windows.Forms.Padding(0)
        Me.bir16.Name = "bir16"
        Me.bir16.Size = New System.Drawing.Size(28, 28)
        Me.bir16.TabIndex = 155
        Me.bir16.TabStop = False
        Me.bir16.UseVisualStyleBackColor = False
        '
        'bes8
        '
        Me.bes8.BackColor = System.Drawing.Color.Black
        Me.bes8.BackgroundImage = CType(resources.GetObject("bes8.BackgroundImage"), System.Drawing.Image)
        Me.bes8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes8.FlatAppearance.BorderSize = 0
        Me.bes8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes8.Location = New System.Drawing.Point(132, 127)
        Me.bes8.Margin = New System.Windows.Forms.Padding(0)
        Me.bes8.Name = "bes8"
        Me.bes8.Size = New System.Drawing.Size(28, 28)
        Me.bes8.TabIndex = 154
        Me.bes8.TabStop = False
        Me.bes8.UseVisualStyleBackColor = False
        '
        'dort8
        '
        Me.dort8.BackColor = System.Drawing.Color.Black
        Me.dort8.BackgroundImage = CType(resources.GetObject("dort8.BackgroundImage"), System.Drawing.Image)
        Me.dort8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort8.FlatAppearance.BorderSize = 0
        Me.dort8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort8.Location = New System.Drawing.Point(104, 127)
        Me.dort8.Margin = New System.Windows.Forms.Padding(0)
        Me.dort8.Name = "dort8"
        Me.dort8.Size = New System.Drawing.Size(28, 28)
        Me.dort8.TabIndex = 153
        Me.dort8.TabStop = False
        Me.dort8.UseVisualStyleBackColor = False
        '
        'uc8
        '
        Me.uc8.BackColor = System.Drawing.Color.Black
        Me.uc8.BackgroundImage = CType(resources.GetObject("uc8.BackgroundImage"), System.Drawing.Image)
        Me.uc8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc8.FlatAppearance.BorderSize = 0
        Me.uc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc8.Location = New System.Drawing.Point(76, 127)
        Me.uc8.Margin = New System.Windows.Forms.Padding(0)
        Me.uc8.Name = "uc8"
        Me.uc8.Size = New System.Drawing.Size(28, 28)
        Me.uc8.TabIndex = 152
        Me.uc8.TabStop = False
        Me.uc8.UseVisualStyleBackColor = False
        '
        'iki8
        '
        Me.iki8.BackColor = System.Drawing.Color.Black
        Me.iki8.BackgroundImage = CType(resources.GetObject("iki8.BackgroundImage"), System.Drawing.Image)
        Me.iki8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki8.FlatAppearance.BorderSize = 0
        Me.iki8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki8.Location = New System.Drawing.Point(48, 127)
        Me.iki8.Margin = New System.Windows.Forms.Padding(0)
        Me.iki8.Name = "iki8"
        Me.iki8.Size = New System.Drawing.Size(28, 28)
        Me.iki8.TabIndex = 151
        Me.iki8.TabStop = False
        Me.iki8.UseVisualStyleBackColor = False
        '
        'bir8
        '
        Me.bir8.BackColor = System.Drawing.Color.Black
        Me.bir8.BackgroundImage = CType(resources.GetObject("bir8.BackgroundImage"), System.Drawing.Image)
        Me.bir8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir8.FlatAppearance.BorderSize = 0
        Me.bir8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir8.Location = New System.Drawing.Point(20, 127)
        Me.bir8.Margin = New System.Windows.Forms.Padding(0)
        Me.bir8.Name = "bir8"
        Me.bir8.Size = New System.Drawing.Size(28, 28)
        Me.bir8.TabIndex = 150
        Me.bir8.TabStop = False
        Me.bir8.UseVisualStyleBackColor = False
        '
        'bes4
        '
        Me.bes4.BackColor = System.Drawing.Color.Black
        Me.bes4.BackgroundImage = CType(resources.GetObject("bes4.BackgroundImage"), System.Drawing.Image)
        Me.bes4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes4.FlatAppearance.BorderSize = 0
        Me.bes4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes4.Location = New System.Drawing.Point(132, 99)
        Me.bes4.Margin = New System.Windows.Forms.Padding(0)
        Me.bes4.Name = "bes4"
        Me.bes4.Size = New System.Drawing.Size(28, 28)
        Me.bes4.TabIndex = 149
        Me.bes4.TabStop = False
        Me.bes4.UseVisualStyleBackColor = False
        '
        'dort4
        '
        Me.dort4.BackColor = System.Drawing.Color.Black
        Me.dort4.BackgroundImage = CType(resources.GetObject("dort4.BackgroundImage"), System.Drawing.Image)
        Me.dort4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort4.FlatAppearance.BorderSize = 0
        Me.dort4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort4.Location = New System.Drawing.Point(104, 99)
        Me.dort4.Margin = New System.Windows.Forms.Padding(0)
        Me.dort4.Name = "dort4"
        Me.dort4.Size = New System.Drawing.Size(28, 28)
        Me.dort4.TabIndex = 148
        Me.dort4.TabStop = False
        Me.dort4.UseVisualStyleBackColor = False
        '
        'uc4
        '
        Me.uc4.BackColor = System.Drawing.Color.Black
        Me.uc4.BackgroundImage = CType(resources.GetObject("uc4.BackgroundImage"), System.Drawing.Image)
        Me.uc4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc4.FlatAppearance.BorderSize = 0
        Me.uc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc4.Location = New System.Drawing.Point(76, 99)
        Me.uc4.Margin = New System.Windows.Forms.Padding(0)
        Me.uc4.Name = "uc4"
        Me.uc4.Size = New System.Drawing.Size(28, 28)
        Me.uc4.TabIndex = 147
        Me.uc4.TabStop = False
        Me.uc4.UseVisualStyleBackColor = False
        '
        'iki4
        '
        Me.iki4.BackColor = System.Drawing.Color.Black
        Me.iki4.BackgroundImage = CType(resources.GetObject("iki4.BackgroundImage"), System.Drawing.Image)
        Me.iki4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki4.FlatAppearance.BorderSize = 0
        Me.iki4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki4.Location = New System.Drawing.Point(48, 99)
        Me.iki4.Margin = New System.Windows.Forms.Padding(0)
        Me.iki4.Name = "iki4"
        Me.iki4.Size = New System.Drawing.Size(28, 28)
        Me.iki4.TabIndex = 146
        Me.iki4.TabStop = False
        Me.iki4.UseVisualStyleBackColor = False
        '
        'bir4
        '
        Me.bir4.BackColor = System.Drawing.Color.Black
        Me.bir4.BackgroundImage = CType(resources.GetObject("bir4.BackgroundImage"), System.Drawing.Image)
        Me.bir4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir4.FlatAppearance.BorderSize = 0
        Me.bir4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir4.Location = New System.Drawing.Point(20, 99)
        Me.bir4.Margin = New System.Windows.Forms.Padding(0)
        Me.bir4.Name = "bir4"
        Me.bir4.Size = New System.Drawing.Size(28, 28)
        Me.bir4.TabIndex = 145
        Me.bir4.TabStop = False
        Me.bir4.UseVisualStyleBackColor = False
        '
        'bes2
        '
        Me.bes2.BackColor = System.Drawing.Color.Black
        Me.bes2.BackgroundImage = CType(resources.GetObject("bes2.BackgroundImage"), System.Drawing.Image)
        Me.bes2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes2.FlatAppearance.BorderSize = 0
        Me.bes2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes2.Location = New System.Drawing.Point(132, 71)
        Me.bes2.Margin = New System.Windows.Forms.Padding(0)
        Me.bes2.Name = "bes2"
        Me.bes2.Size = New System.Drawing.Size(28, 28)
        Me.bes2.TabIndex = 144
        Me.bes2.TabStop = False
        Me.bes2.UseVisualStyleBackColor = False
        '
        'dort2
        '
        Me.dort2.BackColor = System.Drawing.Color.Black
        Me.dort2.BackgroundImage = CType(resources.GetObject("dort2.BackgroundImage"), System.Drawing.Image)
        Me.dort2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort2.FlatAppearance.BorderSize = 0
        Me.dort2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort2.Location = New System.Drawing.Point(104, 71)
        Me.dort2.Margin = New System.Windows.Forms.Padding(0)
        Me.dort2.Name = "dort2"
        Me.dort2.Size = New System.Drawing.Size(28, 28)
        Me.dort2.TabIndex = 143
        Me.dort2.TabStop = False
        Me.dort2.UseVisualStyleBackColor = False
        '
        'uc2
        '
        Me.uc2.BackColor = System.Drawing.Color.Black
        Me.uc2.BackgroundImage = CType(resources.GetObject("uc2.BackgroundImage"), System.Drawing.Image)
        Me.uc2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc2.FlatAppearance.BorderSize = 0
        Me.uc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc2.Location = New System.Drawing.Point(76, 71)
        Me.uc2.Margin = New System.Windows.Forms.Padding(0)
        Me.uc2.Name = "uc2"
        Me.uc2.Size = New System.Drawing.Size(28, 28)
        Me.uc2.TabIndex = 142
        Me.uc2.TabStop = False
        Me.uc2.UseVisualStyleBackColor = False
        '
        'iki2
        '
        Me.iki2.BackColor = System.Drawing.Color.Black
        Me.iki2.BackgroundImage = CType(resources.GetObject("iki2.BackgroundImage"), System.Drawing.Image)
        Me.iki2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki2.FlatAppearance.BorderSize = 0
        Me.iki2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki2.Location = New System.Drawing.Point(48, 71)
        Me.iki2.Margin = New System.Windows.Forms.Padding(0)
        Me.iki2.Name = "iki2"
        Me.iki2.Size = New System.Drawing.Size(28, 28)
        Me.iki2.TabIndex = 141
        Me.iki2.TabStop = False
        Me.iki2.UseVisualStyleBackColor = False
        '
        'bir2
        '
        Me.bir2.BackColor = System.Drawing.Color.Black
        Me.bir2.BackgroundImage = CType(resources.GetObject("bir2.BackgroundImage"), System.Drawing.Image)
        Me.bir2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir2.FlatAppearance.BorderSize = 0
        Me.bir2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir2.Location = New System.Drawing.Point(20, 71)
        Me.bir2.Margin = New System.Windows.Forms.Padding(0)
        Me.bir2.Name = "bir2"
        Me.bir2.Size = New System.Drawing.Size(28, 28)
        Me.bir2.TabIndex = 140
        Me.bir2.TabStop = False
        Me.bir2.UseVisualStyleBackColor = False
        '
        'bes0
        '
        Me.bes0.BackColor = System.Drawing.Color.Black
        Me.bes0.BackgroundImage = CType(resources.GetObject("bes0.BackgroundImage"), System.Drawing.Image)
        Me.bes0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bes0.FlatAppearance.BorderSize = 0
        Me.bes0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes0.Location = New System.Drawing.Point(132, 43)
        Me.bes0.Margin = New System.Windows.Forms.Padding(0)
        Me.bes0.Name = "bes0"
        Me.bes0.Size = New System.Drawing.Size(28, 28)
        Me.bes0.TabIndex = 139
        Me.bes0.TabStop = False
        Me.bes0.UseVisualStyleBackColor = False
        '
        'dort0
        '
        Me.dort0.BackColor = System.Drawing.Color.Black
        Me.dort0.BackgroundImage = CType(resources.GetObject("dort0.BackgroundImage"), System.Drawing.Image)
        Me.dort0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.dort0.FlatAppearance.BorderSize = 0
        Me.dort0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort0.Location = New System.Drawing.Point(104, 43)
        Me.dort0.Margin = New System.Windows.Forms.Padding(0)
        Me.dort0.Name = "dort0"
        Me.dort0.Size = New System.Drawing.Size(28, 28)
        Me.dort0.TabIndex = 138
        Me.dort0.TabStop = False
        Me.dort0.UseVisualStyleBackColor = False
        '
        'uc0
        '
        Me.uc0.BackColor = System.Drawing.Color.Black
        Me.uc0.BackgroundImage = CType(resources.GetObject("uc0.BackgroundImage"), System.Drawing.Image)
        Me.uc0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.uc0.FlatAppearance.BorderSize = 0
        Me.uc0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc0.Location = New System.Drawing.Point(76, 43)
        Me.uc0.Margin = New System.Windows.Forms.Padding(0)
        Me.uc0.Name = "uc0"
        Me.uc0.Size = New System.Drawing.Size(28, 28)
        Me.uc0.TabIndex = 137
        Me.uc0.TabStop = False
        Me.uc0.UseVisualStyleBackColor = False
        '
        'iki0
        '
        Me.iki0.BackColor = System.Drawing.Color.Black
        Me.iki0.BackgroundImage = CType(resources.GetObject("iki0.BackgroundImage"), System.Drawing.Image)
        Me.iki0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.iki0.FlatAppearance.BorderSize = 0
        Me.iki0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki0.Location = New System.Drawing.Point(48, 43)
        Me.iki0.Margin = New System.Windows.Forms.Padding(0)
        Me.iki0.Name = "iki0"
        Me.iki0.Size = New System.Drawing.Size(28, 28)
        Me.iki0.TabIndex = 136
        Me.iki0.TabStop = False
        Me.iki0.UseVisualStyleBackColor = False
        '
        'bir0
        '
        Me.bir0.BackColor = System.Drawing.Color.Black
        Me.bir0.BackgroundImage = CType(resources.GetObject("bir0.BackgroundImage"), System.Drawing.Image)
        Me.bir0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bir0.FlatAppearance.BorderSize = 0
        Me.bir0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir0.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.bir0.Location = New System.Drawing.Point(20, 43)
        Me.bir0.Margin = New System.Windows.Forms.Padding(0)
        Me.bir0.Name = "bir0"
        Me.bir0.Size = New System.Drawing.Size(28, 28)
        Me.bir0.TabIndex = 135
        Me.bir0.TabStop = False
        Me.bir0.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.bir0.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(15, 38)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Padding = New System.Windows.Forms.Padding(3)
        Me.PictureBox1.Size = New System.Drawing.Size(234, 234)
        Me.PictureBox1.TabIndex = 170
        Me.PictureBox1.TabStop = False
        '
        'Form_dot_matrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 381)
        Me.Controls.Add(Me.sekiz127)
        Me.Controls.Add(Me.sekiz64)
        Me.Controls.Add(Me.sekiz32)
        Me.Controls.Add(Me.sekiz16)
        Me.Controls.Add(Me.sekiz8)
        Me.Controls.Add(Me.sekiz4)
        Me.Controls.Add(Me.sekiz2)
        Me.Controls.Add(Me.sekiz0)
        Me.Controls.Add(Me.yedi127)
        Me.Controls.Add(Me.yedi64)
        Me.Controls.Add(Me.yedi32)
        Me.Controls.Add(Me.yedi16)
        Me.Controls.Add(Me.yedi8)
        Me.Controls.Add(Me.yedi4)
        Me.Controls.Add(Me.yedi2)
        Me.Controls.Add(Me.yedi0)
        Me.Controls.Add(Me.alti127)
        Me.Controls.Add(Me.alti64)
        Me.Controls.Add(Me.alti32)
        Me.Controls.Add(Me.alti16)
        Me.Controls.Add(Me.alti8)
        Me.Controls.Add(Me.alti4)
        Me.Controls.Add(Me.alti2)
        Me.Controls.Add(Me.alti0)
        Me.Controls.Add(Me.bes127)
        Me.Controls.Add(Me.dort127)
        Me.Controls.Add(Me.uc127)
        Me.Controls.Add(Me.iki127)
        Me.Controls.Add(Me.bir127)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.butontersle)
        Me.Controls.Add(Me.butonkarart)
        Me.Controls.Add(Me.butontemizle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.bes64)
        Me.Controls.Add(Me.dort64)
        Me.Controls.Add(Me.uc64)
        Me.Controls.Add(Me.iki64)
        Me.Controls.Add(Me.bir64)
        Me.Controls.Add(Me.bes32)
        Me.Controls.Add(Me.dort32)
        Me.Controls.Add(Me.uc32)
        Me.Controls.Add(Me.iki32)
        Me.Controls.Add(Me.bir32)
        Me.Controls.Add(Me.bes16)
        Me.Controls.Add(Me.dort16)
        Me.Controls.Add(Me.uc16)
        Me.Controls.Add(Me.iki16)
        Me.Controls.Add(Me.bir16)
        Me.Controls.Add(Me.bes8)
        Me.Controls.Add(Me.dort8)
        Me.Controls.Add(Me.uc8)
        Me.Controls.Add(Me.iki8)
        Me.Controls.Add(Me.bir8)
        Me.Controls.Add(Me.bes4)
        Me.Controls.Add(Me.dort4)
        Me.Controls.Add(Me.uc4)
        Me.Controls.Add(Me.iki4)
        Me.Controls.Add(Me.bir4)
        Me.Controls.Add(Me.bes2)
        Me.Controls.Add(Me.dort2)
        Me.Controls.Add(Me.uc2)
        Me.Controls.Add(Me.iki2)
        Me.Controls.Add(Me.bir2)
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
        Me.Name = "Form_dot_matrix"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "8x8 DotMatrix KarakterMatik - RALNEZO"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents butontersle As System.Windows.Forms.Button
    Friend WithEvents butonkarart As System.Windows.Forms.Button
    Friend WithEvents butontemizle As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents bes64 As System.Windows.Forms.Button
    Friend WithEvents dort64 As System.Windows.Forms.Button
    Friend WithEvents uc64 As System.Windows.Forms.Button
    Friend WithEvents iki64 As System.Windows.Forms.Button
    Friend WithEvents bir64 As System.Windows.Forms.Button
    Friend WithEvents bes32 As System.Windows.Forms.Button
    Friend WithEvents dort32 As System.Windows.Forms.Button
    Friend WithEvents uc32 As System.Windows.Forms.Button
    Friend WithEvents iki32 As System.Windows.Forms.Button
    Friend WithEvents bir32 As System.Windows.Forms.Button
    Friend WithEvents bes16 As System.Windows.Forms.Button
    Friend WithEvents dort16 As System.Windows.Forms.Button
    Friend WithEvents uc16 As System.Windows.Forms.Button
    Friend WithEvents iki16 As System.Windows.Forms.Button
    Friend WithEvents bir16 As System.Windows.Forms.Button
    Friend WithEvents bes8 As System.Windows.Forms.Button
    Friend WithEvents dort8 As System.Windows.Forms.Button
    Friend WithEvents uc8 As System.Windows.Forms.Button
    Friend WithEvents iki8 As System.Windows.Forms.Button
    Friend WithEvents bir8 As System.Windows.Forms.Button
    Friend WithEvents bes4 As System.Windows.Forms.Button
    Friend WithEvents dort4 As System.Windows.Forms.Button
    Friend WithEvents uc4 As System.Windows.Forms.Button
    Friend WithEvents iki4 As System.Windows.Forms.Button
    Friend WithEvents bir4 As System.Windows.Forms.Button
    Friend WithEvents bes2 As System.Windows.Forms.Button
    Friend WithEvents dort2 As System.Windows.Forms.Button
    Friend WithEvents uc2 As System.Windows.Forms.Button
    Friend WithEvents iki2 As System.Windows.Forms.Button
    Friend WithEvents bir2 As System.Windows.Forms.Button
    Friend WithEvents bes0 As System.Windows.Forms.Button
    Friend WithEvents dort0 As System.Windows.Forms.Button
    Friend WithEvents uc0 As System.Windows.Forms.Button
    Friend WithEvents iki0 As System.Windows.Forms.Button
    Friend WithEvents bir0 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BilgiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bes127 As System.Windows.Forms.Button
    Friend WithEvents dort127 As System.Windows.Forms.Button
    Friend WithEvents uc127 As System.Windows.Forms.Button
    Friend WithEvents iki127 As System.Windows.Forms.Button
    Friend WithEvents bir127 As System.Windows.Forms.Button
    Friend WithEvents alti127 As System.Windows.Forms.Button
    Friend WithEvents alti64 As System.Windows.Forms.Button
    Friend WithEvents alti32 As System.Windows.Forms.Button
    Friend WithEvents alti16 As System.Windows.Forms.Button
    Friend WithEvents alti8 As System.Windows.Forms.Button
    Friend WithEvents alti4 As System.Windows.Forms.Button
    Friend WithEvents alti2 As System.Windows.Forms.Button
    Friend WithEvents alti0 As System.Windows.Forms.Button
    Friend WithEvents yedi127 As System.Windows.Forms.Button
    Friend WithEvents yedi64 As System.Windows.Forms.Button
    Friend WithEvents yedi32 As System.Windows.Forms.Button
    Friend WithEvents yedi16 As System.Windows.Forms.Button
    Friend WithEvents yedi8 As System.Windows.Forms.Button
    Friend WithEvents yedi4 As System.Windows.Forms.Button
    Friend WithEvents yedi2 As System.Windows.Forms.Button
    Friend WithEvents yedi0 As System.Windows.Forms.Button
    Friend WithEvents sekiz127 As System.Windows.Forms.Button
    Friend WithEvents sekiz64 As System.Windows.Forms.Button
    Friend WithEvents sekiz32 As System.Windows.Forms.Button
    Friend WithEvents sekiz16 As System.Windows.Forms.Button
    Friend WithEvents sekiz8 As System.Windows.Forms.Button
    Friend WithEvents sekiz4 As System.Windows.Forms.Button
    Friend WithEvents sekiz2 As System.Windows.Forms.Button
    Friend WithEvents sekiz0 As System.Windows.Forms.Button
End Class
