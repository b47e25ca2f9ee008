<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_glcd_karakter
    Inherits System.Windows.Forms.Form

    'Form, bileşen listesini temizlemek için Dispose üzerine aşırı yüklenmiştir.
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

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyici kullanılarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label15 = New System.Windows.Forms.Label
        Me.butontersle = New System.Windows.Forms.Button
        Me.butonkarart = New System.Windows.Forms.Button
        Me.butontemizle = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxhex = New System.Windows.Forms.TextBox
        Me.TextBoxdec = New System.Windows.Forms.TextBox
        Me.bes6 = New System.Windows.Forms.Button
        Me.bes5 = New System.Windows.Forms.Button
        Me.bes4 = New System.Windows.Forms.Button
        Me.bes3 = New System.Windows.Forms.Button
        Me.bes2 = New System.Windows.Forms.Button
        Me.bes1 = New System.Windows.Forms.Button
        Me.bes0 = New System.Windows.Forms.Button
        Me.dort6 = New System.Windows.Forms.Button
        Me.dort5 = New System.Windows.Forms.Button
        Me.dort4 = New System.Windows.Forms.Button
        Me.dort3 = New System.Windows.Forms.Button
        Me.dort2 = New System.Windows.Forms.Button
        Me.dort1 = New System.Windows.Forms.Button
        Me.dort0 = New System.Windows.Forms.Button
        Me.uc6 = New System.Windows.Forms.Button
        Me.uc5 = New System.Windows.Forms.Button
        Me.uc4 = New System.Windows.Forms.Button
        Me.uc3 = New System.Windows.Forms.Button
        Me.uc2 = New System.Windows.Forms.Button
        Me.uc1 = New System.Windows.Forms.Button
        Me.uc0 = New System.Windows.Forms.Button
        Me.iki6 = New System.Windows.Forms.Button
        Me.iki5 = New System.Windows.Forms.Button
        Me.iki4 = New System.Windows.Forms.Button
        Me.iki3 = New System.Windows.Forms.Button
        Me.iki2 = New System.Windows.Forms.Button
        Me.iki1 = New System.Windows.Forms.Button
        Me.iki0 = New System.Windows.Forms.Button
        Me.bir6 = New System.Windows.Forms.Button
        Me.bir5 = New System.Windows.Forms.Button
        Me.bir4 = New System.Windows.Forms.Button
        Me.bir3 = New System.Windows.Forms.Button
        Me.bir2 = New System.Windows.Forms.Button
        Me.bir1 = New System.Windows.Forms.Button
        Me.bir0 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button_decimal_kopyala = New System.Windows.Forms.Button
        Me.Button_hex_kopyala = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(223, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 70)
        Me.Label15.TabIndex = 131
        Me.Label15.Text = "GLCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5x7"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butontersle
        '
        Me.butontersle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butontersle.Location = New System.Drawing.Point(212, 166)
        Me.butontersle.Name = "butontersle"
        Me.butontersle.Size = New System.Drawing.Size(115, 30)
        Me.butontersle.TabIndex = 130
        Me.butontersle.Text = "Hepsini Tersle"
        Me.butontersle.UseCompatibleTextRendering = True
        Me.butontersle.UseVisualStyleBackColor = True
        '
        'butonkarart
        '
        Me.butonkarart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butonkarart.Location = New System.Drawing.Point(212, 130)
        Me.butonkarart.Name = "butonkarart"
        Me.butonkarart.Size = New System.Drawing.Size(115, 30)
        Me.butonkarart.TabIndex = 129
        Me.butonkarart.Text = "Hepsini Karart"
        Me.butonkarart.UseCompatibleTextRendering = True
        Me.butonkarart.UseVisualStyleBackColor = True
        '
        'butontemizle
        '
        Me.butontemizle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.butontemizle.Location = New System.Drawing.Point(212, 94)
        Me.butontemizle.Name = "butontemizle"
        Me.butontemizle.Size = New System.Drawing.Size(115, 30)
        Me.butontemizle.TabIndex = 128
        Me.butontemizle.Text = "Hepsini Temizle"
        Me.butontemizle.UseCompatibleTextRendering = True
        Me.butontemizle.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 170)
        Me.Label12.Margin = New System.Windows.Forms.Padding(1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 20)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "7"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 148)
        Me.Label11.Margin = New System.Windows.Forms.Padding(1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 20)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "6"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 126)
        Me.Label10.Margin = New System.Windows.Forms.Padding(1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 20)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "5"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 104)
        Me.Label9.Margin = New System.Windows.Forms.Padding(1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 20)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 82)
        Me.Label8.Margin = New System.Windows.Forms.Padding(1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 20)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 60)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 20)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 38)
        Me.Label6.Margin = New System.Windows.Forms.Padding(1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 20)
        Me.Label6.TabIndex = 121
        Me.Label6.Text = "1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(127, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 20)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(105, 9)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(83, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 20)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(61, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 20)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(39, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 252)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 15)
        Me.Label14.TabIndex = 115
        Me.Label14.Text = "Hex :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 209)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 15)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Decimal :"
        '
        'TextBoxhex
        '
        Me.TextBoxhex.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBoxhex.Location = New System.Drawing.Point(12, 270)
        Me.TextBoxhex.Name = "TextBoxhex"
        Me.TextBoxhex.ReadOnly = True
        Me.TextBoxhex.Size = New System.Drawing.Size(273, 22)
        Me.TextBoxhex.TabIndex = 112
        Me.TextBoxhex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxdec
        '
        Me.TextBoxdec.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBoxdec.Location = New System.Drawing.Point(12, 227)
        Me.TextBoxdec.Name = "TextBoxdec"
        Me.TextBoxdec.ReadOnly = True
        Me.TextBoxdec.Size = New System.Drawing.Size(273, 22)
        Me.TextBoxdec.TabIndex = 111
        Me.TextBoxdec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bes6
        '
        Me.bes6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes6.Location = New System.Drawing.Point(127, 170)
        Me.bes6.Margin = New System.Windows.Forms.Padding(1)
        Me.bes6.Name = "bes6"
        Me.bes6.Size = New System.Drawing.Size(20, 20)
        Me.bes6.TabIndex = 110
        Me.bes6.TabStop = False
        Me.bes6.UseVisualStyleBackColor = False
        '
        'bes5
        '
        Me.bes5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes5.Location = New System.Drawing.Point(127, 148)
        Me.bes5.Margin = New System.Windows.Forms.Padding(1)
        Me.bes5.Name = "bes5"
        Me.bes5.Size = New System.Drawing.Size(20, 20)
        Me.bes5.TabIndex = 109
        Me.bes5.TabStop = False
        Me.bes5.UseVisualStyleBackColor = False
        '
        'bes4
        '
        Me.bes4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes4.Location = New System.Drawing.Point(127, 126)
        Me.bes4.Margin = New System.Windows.Forms.Padding(1)
        Me.bes4.Name = "bes4"
        Me.bes4.Size = New System.Drawing.Size(20, 20)
        Me.bes4.TabIndex = 108
        Me.bes4.TabStop = False
        Me.bes4.UseVisualStyleBackColor = False
        '
        'bes3
        '
        Me.bes3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes3.Location = New System.Drawing.Point(127, 104)
        Me.bes3.Margin = New System.Windows.Forms.Padding(1)
        Me.bes3.Name = "bes3"
        Me.bes3.Size = New System.Drawing.Size(20, 20)
        Me.bes3.TabIndex = 107
        Me.bes3.TabStop = False
        Me.bes3.UseVisualStyleBackColor = False
        '
        'bes2
        '
        Me.bes2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes2.Location = New System.Drawing.Point(127, 82)
        Me.bes2.Margin = New System.Windows.Forms.Padding(1)
        Me.bes2.Name = "bes2"
        Me.bes2.Size = New System.Drawing.Size(20, 20)
        Me.bes2.TabIndex = 106
        Me.bes2.TabStop = False
        Me.bes2.UseVisualStyleBackColor = False
        '
        'bes1
        '
        Me.bes1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes1.Location = New System.Drawing.Point(127, 60)
        Me.bes1.Margin = New System.Windows.Forms.Padding(1)
        Me.bes1.Name = "bes1"
        Me.bes1.Size = New System.Drawing.Size(20, 20)
        Me.bes1.TabIndex = 105
        Me.bes1.TabStop = False
        Me.bes1.UseVisualStyleBackColor = False
        '
        'bes0
        '
        Me.bes0.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bes0.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bes0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bes0.Location = New System.Drawing.Point(127, 38)
        Me.bes0.Margin = New System.Windows.Forms.Padding(1)
        Me.bes0.Name = "bes0"
        Me.bes0.Size = New System.Drawing.Size(20, 20)
        Me.bes0.TabIndex = 104
        Me.bes0.TabStop = False
        Me.bes0.UseVisualStyleBackColor = False
        '
        'dort6
        '
        Me.dort6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort6.Location = New System.Drawing.Point(105, 170)
        Me.dort6.Margin = New System.Windows.Forms.Padding(1)
        Me.dort6.Name = "dort6"
        Me.dort6.Size = New System.Drawing.Size(20, 20)
        Me.dort6.TabIndex = 103
        Me.dort6.TabStop = False
        Me.dort6.UseVisualStyleBackColor = False
        '
        'dort5
        '
        Me.dort5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort5.Location = New System.Drawing.Point(105, 148)
        Me.dort5.Margin = New System.Windows.Forms.Padding(1)
        Me.dort5.Name = "dort5"
        Me.dort5.Size = New System.Drawing.Size(20, 20)
        Me.dort5.TabIndex = 102
        Me.dort5.TabStop = False
        Me.dort5.UseVisualStyleBackColor = False
        '
        'dort4
        '
        Me.dort4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort4.Location = New System.Drawing.Point(105, 126)
        Me.dort4.Margin = New System.Windows.Forms.Padding(1)
        Me.dort4.Name = "dort4"
        Me.dort4.Size = New System.Drawing.Size(20, 20)
        Me.dort4.TabIndex = 101
        Me.dort4.TabStop = False
        Me.dort4.UseVisualStyleBackColor = False
        '
        'dort3
        '
        Me.dort3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort3.Location = New System.Drawing.Point(105, 104)
        Me.dort3.Margin = New System.Windows.Forms.Padding(1)
        Me.dort3.Name = "dort3"
        Me.dort3.Size = New System.Drawing.Size(20, 20)
        Me.dort3.TabIndex = 100
        Me.dort3.TabStop = False
        Me.dort3.UseVisualStyleBackColor = False
        '
        'dort2
        '
        Me.dort2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort2.Location = New System.Drawing.Point(105, 82)
        Me.dort2.Margin = New System.Windows.Forms.Padding(1)
        Me.dort2.Name = "dort2"
        Me.dort2.Size = New System.Drawing.Size(20, 20)
        Me.dort2.TabIndex = 99
        Me.dort2.TabStop = False
        Me.dort2.UseVisualStyleBackColor = False
        '
        'dort1
        '
        Me.dort1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort1.Location = New System.Drawing.Point(105, 60)
        Me.dort1.Margin = New System.Windows.Forms.Padding(1)
        Me.dort1.Name = "dort1"
        Me.dort1.Size = New System.Drawing.Size(20, 20)
        Me.dort1.TabIndex = 98
        Me.dort1.TabStop = False
        Me.dort1.UseVisualStyleBackColor = False
        '
        'dort0
        '
        Me.dort0.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.dort0.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.dort0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dort0.Location = New System.Drawing.Point(105, 38)
        Me.dort0.Margin = New System.Windows.Forms.Padding(1)
        Me.dort0.Name = "dort0"
        Me.dort0.Size = New System.Drawing.Size(20, 20)
        Me.dort0.TabIndex = 97
        Me.dort0.TabStop = False
        Me.dort0.UseVisualStyleBackColor = False
        '
        'uc6
        '
        Me.uc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc6.Location = New System.Drawing.Point(83, 170)
        Me.uc6.Margin = New System.Windows.Forms.Padding(1)
        Me.uc6.Name = "uc6"
        Me.uc6.Size = New System.Drawing.Size(20, 20)
        Me.uc6.TabIndex = 96
        Me.uc6.TabStop = False
        Me.uc6.UseVisualStyleBackColor = False
        '
        'uc5
        '
        Me.uc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc5.Location = New System.Drawing.Point(83, 148)
        Me.uc5.Margin = New System.Windows.Forms.Padding(1)
        Me.uc5.Name = "uc5"
        Me.uc5.Size = New System.Drawing.Size(20, 20)
        Me.uc5.TabIndex = 95
        Me.uc5.TabStop = False
        Me.uc5.UseVisualStyleBackColor = False
        '
        'uc4
        '
        Me.uc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc4.Location = New System.Drawing.Point(83, 126)
        Me.uc4.Margin = New System.Windows.Forms.Padding(1)
        Me.uc4.Name = "uc4"
        Me.uc4.Size = New System.Drawing.Size(20, 20)
        Me.uc4.TabIndex = 94
        Me.uc4.TabStop = False
        Me.uc4.UseVisualStyleBackColor = False
        '
        'uc3
        '
        Me.uc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc3.Location = New System.Drawing.Point(83, 104)
        Me.uc3.Margin = New System.Windows.Forms.Padding(1)
        Me.uc3.Name = "uc3"
        Me.uc3.Size = New System.Drawing.Size(20, 20)
        Me.uc3.TabIndex = 93
        Me.uc3.TabStop = False
        Me.uc3.UseVisualStyleBackColor = False
        '
        'uc2
        '
        Me.uc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc2.Location = New System.Drawing.Point(83, 82)
        Me.uc2.Margin = New System.Windows.Forms.Padding(1)
        Me.uc2.Name = "uc2"
        Me.uc2.Size = New System.Drawing.Size(20, 20)
        Me.uc2.TabIndex = 92
        Me.uc2.TabStop = False
        Me.uc2.UseVisualStyleBackColor = False
        '
        'uc1
        '
        Me.uc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc1.Location = New System.Drawing.Point(83, 60)
        Me.uc1.Margin = New System.Windows.Forms.Padding(1)
        Me.uc1.Name = "uc1"
        Me.uc1.Size = New System.Drawing.Size(20, 20)
        Me.uc1.TabIndex = 91
        Me.uc1.TabStop = False
        Me.uc1.UseVisualStyleBackColor = False
        '
        'uc0
        '
        Me.uc0.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.uc0.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.uc0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.uc0.Location = New System.Drawing.Point(83, 38)
        Me.uc0.Margin = New System.Windows.Forms.Padding(1)
        Me.uc0.Name = "uc0"
        Me.uc0.Size = New System.Drawing.Size(20, 20)
        Me.uc0.TabIndex = 90
        Me.uc0.TabStop = False
        Me.uc0.UseVisualStyleBackColor = False
        '
        'iki6
        '
        Me.iki6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki6.Location = New System.Drawing.Point(61, 170)
        Me.iki6.Margin = New System.Windows.Forms.Padding(1)
        Me.iki6.Name = "iki6"
        Me.iki6.Size = New System.Drawing.Size(20, 20)
        Me.iki6.TabIndex = 89
        Me.iki6.TabStop = False
        Me.iki6.UseVisualStyleBackColor = False
        '
        'iki5
        '
        Me.iki5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki5.Location = New System.Drawing.Point(61, 148)
        Me.iki5.Margin = New System.Windows.Forms.Padding(1)
        Me.iki5.Name = "iki5"
        Me.iki5.Size = New System.Drawing.Size(20, 20)
        Me.iki5.TabIndex = 88
        Me.iki5.TabStop = False
        Me.iki5.UseVisualStyleBackColor = False
        '
        'iki4
        '
        Me.iki4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki4.Location = New System.Drawing.Point(61, 126)
        Me.iki4.Margin = New System.Windows.Forms.Padding(1)
        Me.iki4.Name = "iki4"
        Me.iki4.Size = New System.Drawing.Size(20, 20)
        Me.iki4.TabIndex = 87
        Me.iki4.TabStop = False
        Me.iki4.UseVisualStyleBackColor = False
        '
        'iki3
        '
        Me.iki3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki3.Location = New System.Drawing.Point(61, 104)
        Me.iki3.Margin = New System.Windows.Forms.Padding(1)
        Me.iki3.Name = "iki3"
        Me.iki3.Size = New System.Drawing.Size(20, 20)
        Me.iki3.TabIndex = 86
        Me.iki3.TabStop = False
        Me.iki3.UseVisualStyleBackColor = False
        '
        'iki2
        '
        Me.iki2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki2.Location = New System.Drawing.Point(61, 82)
        Me.iki2.Margin = New System.Windows.Forms.Padding(1)
        Me.iki2.Name = "iki2"
        Me.iki2.Size = New System.Drawing.Size(20, 20)
        Me.iki2.TabIndex = 85
        Me.iki2.TabStop = False
        Me.iki2.UseVisualStyleBackColor = False
        '
        'iki1
        '
        Me.iki1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki1.Location = New System.Drawing.Point(61, 60)
        Me.iki1.Margin = New System.Windows.Forms.Padding(1)
        Me.iki1.Name = "iki1"
        Me.iki1.Size = New System.Drawing.Size(20, 20)
        Me.iki1.TabIndex = 84
        Me.iki1.TabStop = False
        Me.iki1.UseVisualStyleBackColor = False
        '
        'iki0
        '
        Me.iki0.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.iki0.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.iki0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iki0.Location = New System.Drawing.Point(61, 38)
        Me.iki0.Margin = New System.Windows.Forms.Padding(1)
        Me.iki0.Name = "iki0"
        Me.iki0.Size = New System.Drawing.Size(20, 20)
        Me.iki0.TabIndex = 77
        Me.iki0.TabStop = False
        Me.iki0.UseVisualStyleBackColor = False
        '
        'bir6
        '
        Me.bir6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir6.Location = New System.Drawing.Point(39, 170)
        Me.bir6.Margin = New System.Windows.Forms.Padding(1)
        Me.bir6.Name = "bir6"
        Me.bir6.Size = New System.Drawing.Size(20, 20)
        Me.bir6.TabIndex = 83
        Me.bir6.TabStop = False
        Me.bir6.UseVisualStyleBackColor = False
        '
        'bir5
        '
        Me.bir5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir5.Location = New System.Drawing.Point(39, 148)
        Me.bir5.Margin = New System.Windows.Forms.Padding(1)
        Me.bir5.Name = "bir5"
        Me.bir5.Size = New System.Drawing.Size(20, 20)
        Me.bir5.TabIndex = 82
        Me.bir5.TabStop = False
        Me.bir5.UseVisualStyleBackColor = False
        '
        'bir4
        '
        Me.bir4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir4.Location = New System.Drawing.Point(39, 126)
        Me.bir4.Margin = New System.Windows.Forms.Padding(1)
        Me.bir4.Name = "bir4"
        Me.bir4.Size = New System.Drawing.Size(20, 20)
        Me.bir4.TabIndex = 81
        Me.bir4.TabStop = False
        Me.bir4.UseVisualStyleBackColor = False
        '
        'bir3
        '
        Me.bir3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir3.Location = New System.Drawing.Point(39, 104)
        Me.bir3.Margin = New System.Windows.Forms.Padding(1)
        Me.bir3.Name = "bir3"
        Me.bir3.Size = New System.Drawing.Size(20, 20)
        Me.bir3.TabIndex = 80
        Me.bir3.TabStop = False
        Me.bir3.UseVisualStyleBackColor = False
        '
        'bir2
        '
        Me.bir2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir2.Location = New System.Drawing.Point(39, 82)
        Me.bir2.Margin = New System.Windows.Forms.Padding(1)
        Me.bir2.Name = "bir2"
        Me.bir2.Size = New System.Drawing.Size(20, 20)
        Me.bir2.TabIndex = 79
        Me.bir2.TabStop = False
        Me.bir2.UseVisualStyleBackColor = False
        '
        'bir1
        '
        Me.bir1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir1.Location = New System.Drawing.Point(39, 60)
        Me.bir1.Margin = New System.Windows.Forms.Padding(1)
        Me.bir1.Name = "bir1"
        Me.bir1.Size = New System.Drawing.Size(20, 20)
        Me.bir1.TabIndex = 78
        Me.bir1.TabStop = False
        Me.bir1.UseVisualStyleBackColor = False
        '
        'bir0
        '
        Me.bir0.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.bir0.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bir0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bir0.Location = New System.Drawing.Point(39, 38)
        Me.bir0.Margin = New System.Windows.Forms.Padding(1)
        Me.bir0.Name = "bir0"
        Me.bir0.Size = New System.Drawing.Size(20, 20)
        Me.bir0.TabIndex = 76
        Me.bir0.TabStop = False
        Me.bir0.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(34, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 162)
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(169, 104)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 31)
        Me.PictureBox2.TabIndex = 132
        Me.PictureBox2.TabStop = False
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(160, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 162)
        Me.Label24.TabIndex = 133
        Me.Label24.Text = "Ön" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "izleme"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Button_decimal_kopyala
        '
        Me.Button_decimal_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_decimal_kopyala.Location = New System.Drawing.Point(291, 222)
        Me.Button_decimal_kopyala.Name = "Button_decimal_kopyala"
        Me.Button_decimal_kopyala.Size = New System.Drawing.Size(36, 30)
        Me.Button_decimal_kopyala.TabIndex = 134
        Me.ToolTip1.SetToolTip(Me.Button_decimal_kopyala, "Kopyala..")
        Me.Button_decimal_kopyala.UseVisualStyleBackColor = True
        '
        'Button_hex_kopyala
        '
        Me.Button_hex_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_hex_kopyala.Location = New System.Drawing.Point(291, 265)
        Me.Button_hex_kopyala.Name = "Button_hex_kopyala"
        Me.Button_hex_kopyala.Size = New System.Drawing.Size(36, 30)
        Me.Button_hex_kopyala.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.Button_hex_kopyala, "Kopyala..")
        Me.Button_hex_kopyala.UseVisualStyleBackColor = True
        '
        'Form_glcd_karakter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 301)
        Me.Controls.Add(Me.Button_hex_kopyala)
        Me.Controls.Add(Me.Button_decimal_kopyala)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.butontersle)
        Me.Controls.Add(Me.butonkarart)
        Me.Controls.Add(Me.butontemizle)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxhex)
        Me.Controls.Add(Me.TextBoxdec)
        Me.Controls.Add(Me.bes6)
        Me.Controls.Add(Me.bes5)
        Me.Controls.Add(Me.bes4)
        Me.Controls.Add(Me.bes3)
        Me.Controls.Add(Me.bes2)
        Me.Controls.Add(Me.bes1)
        Me.Controls.Add(Me.bes0)
        Me.Controls.Add(Me.dort6)
        Me.Controls.Add(Me.dort5)
        Me.Controls.Add(Me.dort4)
        Me.Controls.Add(Me.dort3)
        Me.Controls.Add(Me.dort2)
        Me.Controls.Add(Me.dort1)
        Me.Controls.Add(Me.dort0)
        Me.Controls.Add(Me.uc6)
        Me.Controls.Add(Me.uc5)
        Me.Controls.Add(Me.uc4)
        Me.Controls.Add(Me.uc3)
        Me.Controls.Add(Me.uc2)
        Me.Controls.Add(Me.uc1)
        Me.Controls.Add(Me.uc0)
        Me.Controls.Add(Me.iki6)
        Me.Controls.Add(Me.iki5)
        Me.Controls.Add(Me.iki4)
        Me.Controls.Add(Me.iki3)
        Me.Controls.Add(Me.iki2)
        Me.Controls.Add(Me.iki1)
        Me.Controls.Add(Me.iki0)
        Me.Controls.Add(Me.bir6)
        Me.Controls.Add(Me.bir5)
        Me.Controls.Add(Me.bir4)
        Me.Controls.Add(Me.bir3)
        Me.Controls.Add(Me.bir2)
        Me.Controls.Add(Me.bir1)
        Me.Controls.Add(Me.bir0)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form_glcd_karakter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GLCD 5x7 KarakterMatik - RALNEZO"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents butontersle As System.Windows.Forms.Button
    Friend WithEvents butonkarart As System.Windows.Forms.Button
    Friend WithEvents butontemizle As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxhex As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxdec As System.Windows.Forms.TextBox
    Friend WithEvents bes6 As System.Windows.Forms.Button
    Friend WithEvents bes5 As System.Windows.Forms.Button
    Friend WithEvents bes4 As System.Windows.Forms.Button
    Friend WithEvents bes3 As System.Windows.Forms.Button
    Friend WithEvents bes2 As System.Windows.Forms.Button
    Friend WithEvents bes1 As System.Windows.Forms.Button
    Friend WithEvents bes0 As System.Windows.Forms.Button
    Friend WithEvents dort6 As System.Windows.Forms.Button
    Friend WithEvents dort5 As System.Windows.Forms.Button
    Friend WithEvents dort4 As System.Windows.Forms.Button
    Friend WithEvents dort3 As System.Windows.Forms.Button
    Friend WithEvents dort2 As System.Windows.Forms.Button
    Friend WithEvents dort1 As System.Windows.Forms.Button
    Friend WithEvents dort0 As System.Windows.Forms.Button
    Friend WithEvents uc6 As System.Windows.Forms.Button
    Friend WithEvents uc5 As System.Windows.Forms.Button
    Friend WithEvents uc4 As System.Windows.Forms.Button
    Friend WithEvents uc3 As System.Windows.Forms.Button
    Friend WithEvents uc2 As System.Windows.Forms.Button
    Friend WithEvents uc1 As System.Windows.Forms.Button
    Friend WithEvents uc0 As System.Windows.Forms.Button
    Friend WithEvents iki6 As System.Windows.Forms.Button
    Friend WithEvents iki5 As System.Windows.Forms.Button
    Friend WithEvents iki4 As System.Windows.Forms.Button
    Friend WithEvents iki3 As System.Windows.Forms.Button
    Friend WithEvents iki2 As System.Windows.Forms.Button
    Friend WithEvents iki1 As System.Windows.Forms.Button
    Friend WithEvents iki0 As System.Windows.Forms.Button
    Friend WithEvents bir6 As System.Windows.Forms.Button
    Friend WithEvents bir5 As System.Windows.Forms.Button
    Friend WithEvents bir4 As System.Windows.Forms.Button
    Friend WithEvents bir3 As System.Windows.Forms.Button
    Friend WithEvents bir2 As System.Windows.Forms.Button
    Friend WithEvents bir1 As System.Windows.Forms.Button
    Friend WithEvents bir0 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button_decimal_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_hex_kopyala As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
