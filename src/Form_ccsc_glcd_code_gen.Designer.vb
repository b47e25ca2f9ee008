<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ccsc_glcd_code_gen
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
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown_pixel_color = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_pixel_y = New System.Windows.Forms.TextBox()
        Me.TextBox_pixel_x = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox_line_y1 = New System.Windows.Forms.TextBox()
        Me.TextBox_line_x2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_line_x1 = New System.Windows.Forms.TextBox()
        Me.TextBox_line_y2 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_line_color = New System.Windows.Forms.NumericUpDown()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown_rect_color = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_rect_fill = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_rect_y2 = New System.Windows.Forms.TextBox()
        Me.TextBox_rect_x2 = New System.Windows.Forms.TextBox()
        Me.TextBox_rect_y1 = New System.Windows.Forms.TextBox()
        Me.TextBox_rect_x1 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_bar_y2 = New System.Windows.Forms.TextBox()
        Me.TextBox_bar_x2 = New System.Windows.Forms.TextBox()
        Me.TextBox_bar_y1 = New System.Windows.Forms.TextBox()
        Me.TextBox_bar_x1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_bar_color = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_bar_width = New System.Windows.Forms.NumericUpDown()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_circle_radius = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown_circle_color = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_circle_fill = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_circle_y = New System.Windows.Forms.TextBox()
        Me.TextBox_circle_x = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown_text57_color = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_text57_size = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_text57_text = New System.Windows.Forms.TextBox()
        Me.TextBox_text57_y = New System.Windows.Forms.TextBox()
        Me.TextBox_text57_x = New System.Windows.Forms.TextBox()
        Me.TextBox_kodlar = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button_yardim = New System.Windows.Forms.Button()
        Me.Button_kodlar_tmzle = New System.Windows.Forms.Button()
        Me.Button_kodlar_kaydet = New System.Windows.Forms.Button()
        Me.Button_kodlar_kopyala = New System.Windows.Forms.Button()
        Me.Button_pixel_kopyala = New System.Windows.Forms.Button()
        Me.Button_pixel_ekle = New System.Windows.Forms.Button()
        Me.Button_pixel_tmzle = New System.Windows.Forms.Button()
        Me.Button_line_kopyala = New System.Windows.Forms.Button()
        Me.Button_line_ekle = New System.Windows.Forms.Button()
        Me.Button_line_tmzle = New System.Windows.Forms.Button()
        Me.Button_rect_kopyala = New System.Windows.Forms.Button()
        Me.Button_rect_ekle = New System.Windows.Forms.Button()
        Me.Button_rect_tmzle = New System.Windows.Forms.Button()
        Me.Button_bar_kopyala = New System.Windows.Forms.Button()
        Me.Button_bar_ekle = New System.Windows.Forms.Button()
        Me.Button_bar_tmzle = New System.Windows.Forms.Button()
        Me.Button_circle_kopyala = New System.Windows.Forms.Button()
        Me.Button_circle_ekle = New System.Windows.Forms.Button()
        Me.Button_circle_tmzle = New System.Windows.Forms.Button()
        Me.PictureBox_text57 = New System.Windows.Forms.PictureBox()
        Me.Button_text57_kopyala = New System.Windows.Forms.Button()
        Me.Button_text57_ekle = New System.Windows.Forms.Button()
        Me.Button_text57_tmzle = New System.Windows.Forms.Button()
        Me.PictureBox_pixel = New System.Windows.Forms.PictureBox()
        Me.PictureBox_line = New System.Windows.Forms.PictureBox()
        Me.PictureBox_rect = New System.Windows.Forms.PictureBox()
        Me.PictureBox_bar = New System.Windows.Forms.PictureBox()
        Me.PictureBox_circle = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown_pixel_color, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown_line_color, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDown_rect_color, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_rect_fill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.NumericUpDown_bar_color, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_bar_width, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericUpDown_circle_radius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_circle_color, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_circle_fill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.NumericUpDown_text57_color, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_text57_size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_text57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_pixel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_line, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_rect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_bar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_circle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(367, 170)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox_pixel)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Button_pixel_kopyala)
        Me.TabPage1.Controls.Add(Me.Button_pixel_ekle)
        Me.TabPage1.Controls.Add(Me.Button_pixel_tmzle)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown_pixel_color)
        Me.TabPage1.Controls.Add(Me.TextBox_pixel_y)
        Me.TabPage1.Controls.Add(Me.TextBox_pixel_x)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(359, 144)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Pixel"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(131, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Color:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Y:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "X:"
        '
        'NumericUpDown_pixel_color
        '
        Me.NumericUpDown_pixel_color.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_pixel_color.Location = New System.Drawing.Point(134, 37)
        Me.NumericUpDown_pixel_color.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_pixel_color.Name = "NumericUpDown_pixel_color"
        Me.NumericUpDown_pixel_color.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_pixel_color.TabIndex = 6
        Me.NumericUpDown_pixel_color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_pixel_color, "(OFF) 0: Renk Yok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON) 1: Renk Var")
        Me.NumericUpDown_pixel_color.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox_pixel_y
        '
        Me.TextBox_pixel_y.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_pixel_y.Location = New System.Drawing.Point(31, 46)
        Me.TextBox_pixel_y.MaxLength = 2
        Me.TextBox_pixel_y.Name = "TextBox_pixel_y"
        Me.TextBox_pixel_y.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_pixel_y.TabIndex = 7
        Me.TextBox_pixel_y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_pixel_x
        '
        Me.TextBox_pixel_x.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_pixel_x.Location = New System.Drawing.Point(31, 18)
        Me.TextBox_pixel_x.MaxLength = 3
        Me.TextBox_pixel_x.Name = "TextBox_pixel_x"
        Me.TextBox_pixel_x.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_pixel_x.TabIndex = 5
        Me.TextBox_pixel_x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox_line)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.TextBox_line_y1)
        Me.TabPage2.Controls.Add(Me.TextBox_line_x2)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.TextBox_line_x1)
        Me.TabPage2.Controls.Add(Me.TextBox_line_y2)
        Me.TabPage2.Controls.Add(Me.NumericUpDown_line_color)
        Me.TabPage2.Controls.Add(Me.Button_line_kopyala)
        Me.TabPage2.Controls.Add(Me.Button_line_ekle)
        Me.TabPage2.Controls.Add(Me.Button_line_tmzle)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(359, 144)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Line"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(106, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 16)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "Y2:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(106, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 16)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "X2:"
        '
        'TextBox_line_y1
        '
        Me.TextBox_line_y1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_line_y1.Location = New System.Drawing.Point(35, 46)
        Me.TextBox_line_y1.MaxLength = 2
        Me.TextBox_line_y1.Name = "TextBox_line_y1"
        Me.TextBox_line_y1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_line_y1.TabIndex = 21
        Me.TextBox_line_y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_line_x2
        '
        Me.TextBox_line_x2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_line_x2.Location = New System.Drawing.Point(135, 18)
        Me.TextBox_line_x2.MaxLength = 3
        Me.TextBox_line_x2.Name = "TextBox_line_x2"
        Me.TextBox_line_x2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_line_x2.TabIndex = 20
        Me.TextBox_line_x2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(202, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Color:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 16)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Y1:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "X1:"
        '
        'TextBox_line_x1
        '
        Me.TextBox_line_x1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_line_x1.Location = New System.Drawing.Point(35, 18)
        Me.TextBox_line_x1.MaxLength = 3
        Me.TextBox_line_x1.Name = "TextBox_line_x1"
        Me.TextBox_line_x1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_line_x1.TabIndex = 16
        Me.TextBox_line_x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_line_y2
        '
        Me.TextBox_line_y2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_line_y2.Location = New System.Drawing.Point(135, 46)
        Me.TextBox_line_y2.MaxLength = 3
        Me.TextBox_line_y2.Name = "TextBox_line_y2"
        Me.TextBox_line_y2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_line_y2.TabIndex = 15
        Me.TextBox_line_y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_line_color
        '
        Me.NumericUpDown_line_color.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_line_color.Location = New System.Drawing.Point(205, 37)
        Me.NumericUpDown_line_color.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_line_color.Name = "NumericUpDown_line_color"
        Me.NumericUpDown_line_color.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_line_color.TabIndex = 14
        Me.NumericUpDown_line_color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_line_color, "(OFF) 0: Renk Yok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON) 1: Renk Var")
        Me.NumericUpDown_line_color.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox_rect)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.NumericUpDown_rect_color)
        Me.TabPage3.Controls.Add(Me.NumericUpDown_rect_fill)
        Me.TabPage3.Controls.Add(Me.TextBox_rect_y2)
        Me.TabPage3.Controls.Add(Me.TextBox_rect_x2)
        Me.TabPage3.Controls.Add(Me.TextBox_rect_y1)
        Me.TabPage3.Controls.Add(Me.TextBox_rect_x1)
        Me.TabPage3.Controls.Add(Me.Button_rect_kopyala)
        Me.TabPage3.Controls.Add(Me.Button_rect_ekle)
        Me.TabPage3.Controls.Add(Me.Button_rect_tmzle)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(359, 144)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Rect"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(287, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 16)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Color:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(202, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 16)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Fill:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(106, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Y2:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(106, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "X2:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 16)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Y1:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "X1:"
        '
        'NumericUpDown_rect_color
        '
        Me.NumericUpDown_rect_color.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_rect_color.Location = New System.Drawing.Point(290, 37)
        Me.NumericUpDown_rect_color.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_rect_color.Name = "NumericUpDown_rect_color"
        Me.NumericUpDown_rect_color.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_rect_color.TabIndex = 17
        Me.NumericUpDown_rect_color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_rect_color, "(OFF) 0: Renk Yok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON) 1: Renk Var")
        Me.NumericUpDown_rect_color.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_rect_fill
        '
        Me.NumericUpDown_rect_fill.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_rect_fill.Location = New System.Drawing.Point(205, 37)
        Me.NumericUpDown_rect_fill.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_rect_fill.Name = "NumericUpDown_rect_fill"
        Me.NumericUpDown_rect_fill.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_rect_fill.TabIndex = 16
        Me.NumericUpDown_rect_fill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_rect_fill, "(NO)  0: içi boş" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(YES) 1: içi dolu")
        '
        'TextBox_rect_y2
        '
        Me.TextBox_rect_y2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_rect_y2.Location = New System.Drawing.Point(135, 46)
        Me.TextBox_rect_y2.MaxLength = 2
        Me.TextBox_rect_y2.Name = "TextBox_rect_y2"
        Me.TextBox_rect_y2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_rect_y2.TabIndex = 15
        Me.TextBox_rect_y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_rect_x2
        '
        Me.TextBox_rect_x2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_rect_x2.Location = New System.Drawing.Point(135, 18)
        Me.TextBox_rect_x2.MaxLength = 3
        Me.TextBox_rect_x2.Name = "TextBox_rect_x2"
        Me.TextBox_rect_x2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_rect_x2.TabIndex = 14
        Me.TextBox_rect_x2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_rect_y1
        '
        Me.TextBox_rect_y1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_rect_y1.Location = New System.Drawing.Point(35, 46)
        Me.TextBox_rect_y1.MaxLength = 2
        Me.TextBox_rect_y1.Name = "TextBox_rect_y1"
        Me.TextBox_rect_y1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_rect_y1.TabIndex = 13
        Me.TextBox_rect_y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_rect_x1
        '
        Me.TextBox_rect_x1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_rect_x1.Location = New System.Drawing.Point(35, 18)
        Me.TextBox_rect_x1.MaxLength = 3
        Me.TextBox_rect_x1.Name = "TextBox_rect_x1"
        Me.TextBox_rect_x1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_rect_x1.TabIndex = 12
        Me.TextBox_rect_x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox_bar)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.TextBox_bar_y2)
        Me.TabPage4.Controls.Add(Me.TextBox_bar_x2)
        Me.TabPage4.Controls.Add(Me.TextBox_bar_y1)
        Me.TabPage4.Controls.Add(Me.TextBox_bar_x1)
        Me.TabPage4.Controls.Add(Me.NumericUpDown_bar_color)
        Me.TabPage4.Controls.Add(Me.NumericUpDown_bar_width)
        Me.TabPage4.Controls.Add(Me.Button_bar_kopyala)
        Me.TabPage4.Controls.Add(Me.Button_bar_ekle)
        Me.TabPage4.Controls.Add(Me.Button_bar_tmzle)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(359, 144)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Bar"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(287, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 16)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Color:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(202, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 16)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Width:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(106, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 16)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Y2:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(106, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 16)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "X2:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 16)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Y1:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 16)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "X1:"
        '
        'TextBox_bar_y2
        '
        Me.TextBox_bar_y2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_bar_y2.Location = New System.Drawing.Point(135, 46)
        Me.TextBox_bar_y2.MaxLength = 2
        Me.TextBox_bar_y2.Name = "TextBox_bar_y2"
        Me.TextBox_bar_y2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_bar_y2.TabIndex = 17
        Me.TextBox_bar_y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_bar_x2
        '
        Me.TextBox_bar_x2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_bar_x2.Location = New System.Drawing.Point(135, 18)
        Me.TextBox_bar_x2.MaxLength = 3
        Me.TextBox_bar_x2.Name = "TextBox_bar_x2"
        Me.TextBox_bar_x2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_bar_x2.TabIndex = 16
        Me.TextBox_bar_x2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_bar_y1
        '
        Me.TextBox_bar_y1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_bar_y1.Location = New System.Drawing.Point(35, 46)
        Me.TextBox_bar_y1.MaxLength = 2
        Me.TextBox_bar_y1.Name = "TextBox_bar_y1"
        Me.TextBox_bar_y1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_bar_y1.TabIndex = 15
        Me.TextBox_bar_y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_bar_x1
        '
        Me.TextBox_bar_x1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_bar_x1.Location = New System.Drawing.Point(35, 18)
        Me.TextBox_bar_x1.MaxLength = 3
        Me.TextBox_bar_x1.Name = "TextBox_bar_x1"
        Me.TextBox_bar_x1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_bar_x1.TabIndex = 14
        Me.TextBox_bar_x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_bar_color
        '
        Me.NumericUpDown_bar_color.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_bar_color.Location = New System.Drawing.Point(290, 37)
        Me.NumericUpDown_bar_color.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_bar_color.Name = "NumericUpDown_bar_color"
        Me.NumericUpDown_bar_color.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_bar_color.TabIndex = 13
        Me.NumericUpDown_bar_color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_bar_color, "(OFF) 0: Renk Yok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON) 1: Renk Var")
        Me.NumericUpDown_bar_color.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_bar_width
        '
        Me.NumericUpDown_bar_width.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_bar_width.Location = New System.Drawing.Point(205, 37)
        Me.NumericUpDown_bar_width.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_bar_width.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_bar_width.Name = "NumericUpDown_bar_width"
        Me.NumericUpDown_bar_width.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_bar_width.TabIndex = 12
        Me.NumericUpDown_bar_width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_bar_width, "Çizgi Genişliği")
        Me.NumericUpDown_bar_width.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox_circle)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.NumericUpDown_circle_radius)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.NumericUpDown_circle_color)
        Me.TabPage5.Controls.Add(Me.NumericUpDown_circle_fill)
        Me.TabPage5.Controls.Add(Me.TextBox_circle_y)
        Me.TabPage5.Controls.Add(Me.TextBox_circle_x)
        Me.TabPage5.Controls.Add(Me.Button_circle_kopyala)
        Me.TabPage5.Controls.Add(Me.Button_circle_ekle)
        Me.TabPage5.Controls.Add(Me.Button_circle_tmzle)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(359, 144)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Circle"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NumericUpDown_circle_radius
        '
        Me.NumericUpDown_circle_radius.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_circle_radius.Location = New System.Drawing.Point(106, 37)
        Me.NumericUpDown_circle_radius.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown_circle_radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_circle_radius.Name = "NumericUpDown_circle_radius"
        Me.NumericUpDown_circle_radius.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_circle_radius.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_circle_radius, "Yarıçap")
        Me.NumericUpDown_circle_radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(258, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 16)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Color:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(181, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 16)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Fill:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(103, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 16)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Radius:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 16)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Y:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 16)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "X:"
        '
        'NumericUpDown_circle_color
        '
        Me.NumericUpDown_circle_color.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_circle_color.Location = New System.Drawing.Point(261, 37)
        Me.NumericUpDown_circle_color.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_circle_color.Name = "NumericUpDown_circle_color"
        Me.NumericUpDown_circle_color.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_circle_color.TabIndex = 14
        Me.NumericUpDown_circle_color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_circle_color, "(OFF) 0: Renk Yok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON) 1: Renk Var")
        Me.NumericUpDown_circle_color.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_circle_fill
        '
        Me.NumericUpDown_circle_fill.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_circle_fill.Location = New System.Drawing.Point(184, 37)
        Me.NumericUpDown_circle_fill.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_circle_fill.Name = "NumericUpDown_circle_fill"
        Me.NumericUpDown_circle_fill.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_circle_fill.TabIndex = 13
        Me.NumericUpDown_circle_fill.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_circle_fill, "(NO)  0: içi boş" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(YES) 1: içi dolu")
        '
        'TextBox_circle_y
        '
        Me.TextBox_circle_y.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_circle_y.Location = New System.Drawing.Point(31, 46)
        Me.TextBox_circle_y.MaxLength = 2
        Me.TextBox_circle_y.Name = "TextBox_circle_y"
        Me.TextBox_circle_y.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_circle_y.TabIndex = 12
        Me.TextBox_circle_y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_circle_x
        '
        Me.TextBox_circle_x.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_circle_x.Location = New System.Drawing.Point(31, 18)
        Me.TextBox_circle_x.MaxLength = 3
        Me.TextBox_circle_x.Name = "TextBox_circle_x"
        Me.TextBox_circle_x.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_circle_x.TabIndex = 11
        Me.TextBox_circle_x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.PictureBox_text57)
        Me.TabPage6.Controls.Add(Me.Label33)
        Me.TabPage6.Controls.Add(Me.Button_text57_kopyala)
        Me.TabPage6.Controls.Add(Me.Button_text57_ekle)
        Me.TabPage6.Controls.Add(Me.Button_text57_tmzle)
        Me.TabPage6.Controls.Add(Me.Label28)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.Label24)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_text57_color)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_text57_size)
        Me.TabPage6.Controls.Add(Me.TextBox_text57_text)
        Me.TabPage6.Controls.Add(Me.TextBox_text57_y)
        Me.TabPage6.Controls.Add(Me.TextBox_text57_x)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(359, 144)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Text57"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(173, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 16)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "Color:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(103, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 16)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "Size:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 84)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 16)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Text:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 16)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "Y:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 16)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "X:"
        '
        'NumericUpDown_text57_color
        '
        Me.NumericUpDown_text57_color.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_text57_color.Location = New System.Drawing.Point(176, 37)
        Me.NumericUpDown_text57_color.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_text57_color.Name = "NumericUpDown_text57_color"
        Me.NumericUpDown_text57_color.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_text57_color.TabIndex = 14
        Me.NumericUpDown_text57_color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_text57_color, "(OFF) 0: Renk Yok" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ON) 1: Renk Var")
        Me.NumericUpDown_text57_color.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_text57_size
        '
        Me.NumericUpDown_text57_size.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown_text57_size.Location = New System.Drawing.Point(106, 37)
        Me.NumericUpDown_text57_size.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown_text57_size.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_text57_size.Name = "NumericUpDown_text57_size"
        Me.NumericUpDown_text57_size.Size = New System.Drawing.Size(53, 22)
        Me.NumericUpDown_text57_size.TabIndex = 13
        Me.NumericUpDown_text57_size.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_text57_size, "1: 5x7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2: 10x14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3: 15x21" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...")
        Me.NumericUpDown_text57_size.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox_text57_text
        '
        Me.TextBox_text57_text.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_text57_text.Location = New System.Drawing.Point(49, 84)
        Me.TextBox_text57_text.Name = "TextBox_text57_text"
        Me.TextBox_text57_text.Size = New System.Drawing.Size(300, 22)
        Me.TextBox_text57_text.TabIndex = 12
        '
        'TextBox_text57_y
        '
        Me.TextBox_text57_y.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_text57_y.Location = New System.Drawing.Point(31, 46)
        Me.TextBox_text57_y.MaxLength = 2
        Me.TextBox_text57_y.Name = "TextBox_text57_y"
        Me.TextBox_text57_y.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_text57_y.TabIndex = 11
        Me.TextBox_text57_y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_text57_x
        '
        Me.TextBox_text57_x.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_text57_x.Location = New System.Drawing.Point(31, 18)
        Me.TextBox_text57_x.MaxLength = 3
        Me.TextBox_text57_x.Name = "TextBox_text57_x"
        Me.TextBox_text57_x.Size = New System.Drawing.Size(48, 22)
        Me.TextBox_text57_x.TabIndex = 10
        Me.TextBox_text57_x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_kodlar
        '
        Me.TextBox_kodlar.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.TextBox_kodlar.Location = New System.Drawing.Point(12, 188)
        Me.TextBox_kodlar.Multiline = True
        Me.TextBox_kodlar.Name = "TextBox_kodlar"
        Me.TextBox_kodlar.Size = New System.Drawing.Size(367, 153)
        Me.TextBox_kodlar.TabIndex = 1
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 122)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(128, 16)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "glcd_pixel(x,y,color);"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 122)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(171, 16)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "glcd_line(x1,y1,x2,y2,color);"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 122)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(199, 16)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "glcd_text57(x,y,TEXT,size,color);"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(189, 16)
        Me.Label34.TabIndex = 27
        Me.Label34.Text = "glcd_rect(x1,y1,x2,y2,fill,color);"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 122)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(203, 16)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "glcd_bar(x1,y1,x2,y2,width,color);"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 122)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(187, 16)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "glcd_circle(x,y,radius,fill,color);"
        '
        'Button_yardim
        '
        Me.Button_yardim.Image = My.Resources.Resources.information
        Me.Button_yardim.Location = New System.Drawing.Point(12, 347)
        Me.Button_yardim.Name = "Button_yardim"
        Me.Button_yardim.Size = New System.Drawing.Size(38, 26)
        Me.Button_yardim.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Button_yardim, "Bu uygulama ne işe yarar...?")
        Me.Button_yardim.UseVisualStyleBackColor = True
        '
        'Button_kodlar_tmzle
        '
        Me.Button_kodlar_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_kodlar_tmzle.Location = New System.Drawing.Point(253, 347)
        Me.Button_kodlar_tmzle.Name = "Button_kodlar_tmzle"
        Me.Button_kodlar_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_kodlar_tmzle.TabIndex = 4
        Me.Button_kodlar_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_kodlar_tmzle, "Temizle..")
        Me.Button_kodlar_tmzle.UseVisualStyleBackColor = True
        '
        'Button_kodlar_kaydet
        '
        Me.Button_kodlar_kaydet.Image = My.Resources.Resources.kaydet
        Me.Button_kodlar_kaydet.Location = New System.Drawing.Point(341, 347)
        Me.Button_kodlar_kaydet.Name = "Button_kodlar_kaydet"
        Me.Button_kodlar_kaydet.Size = New System.Drawing.Size(38, 26)
        Me.Button_kodlar_kaydet.TabIndex = 3
        Me.Button_kodlar_kaydet.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_kodlar_kaydet, "Kaydet..")
        Me.Button_kodlar_kaydet.UseVisualStyleBackColor = True
        '
        'Button_kodlar_kopyala
        '
        Me.Button_kodlar_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_kodlar_kopyala.Location = New System.Drawing.Point(297, 347)
        Me.Button_kodlar_kopyala.Name = "Button_kodlar_kopyala"
        Me.Button_kodlar_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_kodlar_kopyala.TabIndex = 2
        Me.Button_kodlar_kopyala.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_kodlar_kopyala, "Kopyala..")
        Me.Button_kodlar_kopyala.UseVisualStyleBackColor = True
        '
        'Button_pixel_kopyala
        '
        Me.Button_pixel_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_pixel_kopyala.Location = New System.Drawing.Point(271, 112)
        Me.Button_pixel_kopyala.Name = "Button_pixel_kopyala"
        Me.Button_pixel_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_pixel_kopyala.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Button_pixel_kopyala, "Kopyala..")
        Me.Button_pixel_kopyala.UseVisualStyleBackColor = True
        '
        'Button_pixel_ekle
        '
        Me.Button_pixel_ekle.Image = My.Resources.Resources.sekme_ekle
        Me.Button_pixel_ekle.Location = New System.Drawing.Point(315, 112)
        Me.Button_pixel_ekle.Name = "Button_pixel_ekle"
        Me.Button_pixel_ekle.Size = New System.Drawing.Size(38, 26)
        Me.Button_pixel_ekle.TabIndex = 12
        Me.Button_pixel_ekle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_pixel_ekle, "Ekle..")
        Me.Button_pixel_ekle.UseVisualStyleBackColor = True
        '
        'Button_pixel_tmzle
        '
        Me.Button_pixel_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_pixel_tmzle.Location = New System.Drawing.Point(227, 112)
        Me.Button_pixel_tmzle.Name = "Button_pixel_tmzle"
        Me.Button_pixel_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_pixel_tmzle.TabIndex = 11
        Me.Button_pixel_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_pixel_tmzle, "Temizle..")
        Me.Button_pixel_tmzle.UseVisualStyleBackColor = True
        '
        'Button_line_kopyala
        '
        Me.Button_line_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_line_kopyala.Location = New System.Drawing.Point(271, 112)
        Me.Button_line_kopyala.Name = "Button_line_kopyala"
        Me.Button_line_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_line_kopyala.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Button_line_kopyala, "Kopyala..")
        Me.Button_line_kopyala.UseVisualStyleBackColor = True
        '
        'Button_line_ekle
        '
        Me.Button_line_ekle.Image = My.Resources.Resources.sekme_ekle
        Me.Button_line_ekle.Location = New System.Drawing.Point(315, 112)
        Me.Button_line_ekle.Name = "Button_line_ekle"
        Me.Button_line_ekle.Size = New System.Drawing.Size(38, 26)
        Me.Button_line_ekle.TabIndex = 25
        Me.Button_line_ekle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_line_ekle, "Ekle..")
        Me.Button_line_ekle.UseVisualStyleBackColor = True
        '
        'Button_line_tmzle
        '
        Me.Button_line_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_line_tmzle.Location = New System.Drawing.Point(227, 112)
        Me.Button_line_tmzle.Name = "Button_line_tmzle"
        Me.Button_line_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_line_tmzle.TabIndex = 24
        Me.Button_line_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_line_tmzle, "Temizle..")
        Me.Button_line_tmzle.UseVisualStyleBackColor = True
        '
        'Button_rect_kopyala
        '
        Me.Button_rect_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_rect_kopyala.Location = New System.Drawing.Point(271, 112)
        Me.Button_rect_kopyala.Name = "Button_rect_kopyala"
        Me.Button_rect_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_rect_kopyala.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Button_rect_kopyala, "Kopyala..")
        Me.Button_rect_kopyala.UseVisualStyleBackColor = True
        '
        'Button_rect_ekle
        '
        Me.Button_rect_ekle.Image = My.Resources.Resources.sekme_ekle
        Me.Button_rect_ekle.Location = New System.Drawing.Point(315, 112)
        Me.Button_rect_ekle.Name = "Button_rect_ekle"
        Me.Button_rect_ekle.Size = New System.Drawing.Size(38, 26)
        Me.Button_rect_ekle.TabIndex = 25
        Me.Button_rect_ekle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_rect_ekle, "Ekle..")
        Me.Button_rect_ekle.UseVisualStyleBackColor = True
        '
        'Button_rect_tmzle
        '
        Me.Button_rect_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_rect_tmzle.Location = New System.Drawing.Point(227, 112)
        Me.Button_rect_tmzle.Name = "Button_rect_tmzle"
        Me.Button_rect_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_rect_tmzle.TabIndex = 24
        Me.Button_rect_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_rect_tmzle, "Temizle..")
        Me.Button_rect_tmzle.UseVisualStyleBackColor = True
        '
        'Button_bar_kopyala
        '
        Me.Button_bar_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_bar_kopyala.Location = New System.Drawing.Point(271, 112)
        Me.Button_bar_kopyala.Name = "Button_bar_kopyala"
        Me.Button_bar_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_bar_kopyala.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Button_bar_kopyala, "Kopyala..")
        Me.Button_bar_kopyala.UseVisualStyleBackColor = True
        '
        'Button_bar_ekle
        '
        Me.Button_bar_ekle.Image = My.Resources.Resources.sekme_ekle
        Me.Button_bar_ekle.Location = New System.Drawing.Point(315, 112)
        Me.Button_bar_ekle.Name = "Button_bar_ekle"
        Me.Button_bar_ekle.Size = New System.Drawing.Size(38, 26)
        Me.Button_bar_ekle.TabIndex = 25
        Me.Button_bar_ekle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_bar_ekle, "Ekle..")
        Me.Button_bar_ekle.UseVisualStyleBackColor = True
        '
        'Button_bar_tmzle
        '
        Me.Button_bar_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_bar_tmzle.Location = New System.Drawing.Point(227, 112)
        Me.Button_bar_tmzle.Name = "Button_bar_tmzle"
        Me.Button_bar_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_bar_tmzle.TabIndex = 24
        Me.Button_bar_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_bar_tmzle, "Temizle..")
        Me.Button_bar_tmzle.UseVisualStyleBackColor = True
        '
        'Button_circle_kopyala
        '
        Me.Button_circle_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_circle_kopyala.Location = New System.Drawing.Point(271, 112)
        Me.Button_circle_kopyala.Name = "Button_circle_kopyala"
        Me.Button_circle_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_circle_kopyala.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.Button_circle_kopyala, "Kopyala..")
        Me.Button_circle_kopyala.UseVisualStyleBackColor = True
        '
        'Button_circle_ekle
        '
        Me.Button_circle_ekle.Image = My.Resources.Resources.sekme_ekle
        Me.Button_circle_ekle.Location = New System.Drawing.Point(315, 112)
        Me.Button_circle_ekle.Name = "Button_circle_ekle"
        Me.Button_circle_ekle.Size = New System.Drawing.Size(38, 26)
        Me.Button_circle_ekle.TabIndex = 22
        Me.Button_circle_ekle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_circle_ekle, "Ekle..")
        Me.Button_circle_ekle.UseVisualStyleBackColor = True
        '
        'Button_circle_tmzle
        '
        Me.Button_circle_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_circle_tmzle.Location = New System.Drawing.Point(227, 112)
        Me.Button_circle_tmzle.Name = "Button_circle_tmzle"
        Me.Button_circle_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_circle_tmzle.TabIndex = 21
        Me.Button_circle_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_circle_tmzle, "Temizle..")
        Me.Button_circle_tmzle.UseVisualStyleBackColor = True
        '
        'PictureBox_text57
        '
        Me.PictureBox_text57.Image = My.Resources.Resources.tick
        Me.PictureBox_text57.Location = New System.Drawing.Point(337, 6)
        Me.PictureBox_text57.Name = "PictureBox_text57"
        Me.PictureBox_text57.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_text57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_text57.TabIndex = 24
        Me.PictureBox_text57.TabStop = False
        Me.PictureBox_text57.Visible = False
        '
        'Button_text57_kopyala
        '
        Me.Button_text57_kopyala.Image = My.Resources.Resources.kopyala
        Me.Button_text57_kopyala.Location = New System.Drawing.Point(271, 112)
        Me.Button_text57_kopyala.Name = "Button_text57_kopyala"
        Me.Button_text57_kopyala.Size = New System.Drawing.Size(38, 26)
        Me.Button_text57_kopyala.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Button_text57_kopyala, "Kopyala..")
        Me.Button_text57_kopyala.UseVisualStyleBackColor = True
        '
        'Button_text57_ekle
        '
        Me.Button_text57_ekle.Image = My.Resources.Resources.sekme_ekle
        Me.Button_text57_ekle.Location = New System.Drawing.Point(315, 112)
        Me.Button_text57_ekle.Name = "Button_text57_ekle"
        Me.Button_text57_ekle.Size = New System.Drawing.Size(38, 26)
        Me.Button_text57_ekle.TabIndex = 21
        Me.Button_text57_ekle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_text57_ekle, "Ekle..")
        Me.Button_text57_ekle.UseVisualStyleBackColor = True
        '
        'Button_text57_tmzle
        '
        Me.Button_text57_tmzle.Image = My.Resources.Resources.sekme_sil
        Me.Button_text57_tmzle.Location = New System.Drawing.Point(227, 112)
        Me.Button_text57_tmzle.Name = "Button_text57_tmzle"
        Me.Button_text57_tmzle.Size = New System.Drawing.Size(38, 26)
        Me.Button_text57_tmzle.TabIndex = 20
        Me.Button_text57_tmzle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button_text57_tmzle, "Temizle..")
        Me.Button_text57_tmzle.UseVisualStyleBackColor = True
        '
        'PictureBox_pixel
        '
        Me.PictureBox_pixel.Image = My.Resources.Resources.tick
        Me.PictureBox_pixel.Location = New System.Drawing.Point(337, 6)
        Me.PictureBox_pixel.Name = "PictureBox_pixel"
        Me.PictureBox_pixel.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_pixel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_pixel.TabIndex = 25
        Me.PictureBox_pixel.TabStop = False
        Me.PictureBox_pixel.Visible = False
        '
        'PictureBox_line
        '
        Me.PictureBox_line.Image = My.Resources.Resources.tick
        Me.PictureBox_line.Location = New System.Drawing.Point(337, 6)
        Me.PictureBox_line.Name = "PictureBox_line"
        Me.PictureBox_line.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_line.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_line.TabIndex = 28
        Me.PictureBox_line.TabStop = False
        Me.PictureBox_line.Visible = False
        '
        'PictureBox_rect
        '
        Me.PictureBox_rect.Image = My.Resources.Resources.tick
        Me.PictureBox_rect.Location = New System.Drawing.Point(337, 6)
        Me.PictureBox_rect.Name = "PictureBox_rect"
        Me.PictureBox_rect.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_rect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_rect.TabIndex = 28
        Me.PictureBox_rect.TabStop = False
        Me.PictureBox_rect.Visible = False
        '
        'PictureBox_bar
        '
        Me.PictureBox_bar.Image = My.Resources.Resources.tick
        Me.PictureBox_bar.Location = New System.Drawing.Point(337, 6)
        Me.PictureBox_bar.Name = "PictureBox_bar"
        Me.PictureBox_bar.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_bar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_bar.TabIndex = 28
        Me.PictureBox_bar.TabStop = False
        Me.PictureBox_bar.Visible = False
        '
        'PictureBox_circle
        '
        Me.PictureBox_circle.Image = My.Resources.Resources.tick
        Me.PictureBox_circle.Location = New System.Drawing.Point(337, 6)
        Me.PictureBox_circle.Name = "PictureBox_circle"
        Me.PictureBox_circle.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_circle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_circle.TabIndex = 25
        Me.PictureBox_circle.TabStop = False
        Me.PictureBox_circle.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 400
        '
        'Form_ccsc_glcd_code_gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(391, 379)
        Me.Controls.Add(Me.Button_yardim)
        Me.Controls.Add(Me.Button_kodlar_tmzle)
        Me.Controls.Add(Me.Button_kodlar_kaydet)
        Me.Controls.Add(Me.Button_kodlar_kopyala)
        Me.Controls.Add(Me.TextBox_kodlar)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form_ccsc_glcd_code_gen"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CCS C GLCD Kod Üreteci"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown_pixel_color, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown_line_color, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown_rect_color, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_rect_fill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericUpDown_bar_color, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_bar_width, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.NumericUpDown_circle_radius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_circle_color, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_circle_fill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.NumericUpDown_text57_color, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_text57_size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_text57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_pixel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_line, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_rect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_bar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_circle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_kodlar As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_pixel_color As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_pixel_y As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_pixel_x As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_line_y1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_line_x2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_line_x1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_line_y2 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_line_color As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_rect_color As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_rect_fill As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_rect_y2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_rect_x2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_rect_y1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_rect_x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_bar_y2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bar_x2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bar_y1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_bar_x1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_bar_color As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_bar_width As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_circle_radius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_circle_color As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_circle_fill As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_circle_y As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_circle_x As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_text57_color As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_text57_size As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_text57_text As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_text57_y As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_text57_x As System.Windows.Forms.TextBox
    Friend WithEvents Button_pixel_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_pixel_tmzle As System.Windows.Forms.Button
    Friend WithEvents Button_line_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_line_tmzle As System.Windows.Forms.Button
    Friend WithEvents Button_rect_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_rect_tmzle As System.Windows.Forms.Button
    Friend WithEvents Button_bar_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_bar_tmzle As System.Windows.Forms.Button
    Friend WithEvents Button_circle_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_circle_tmzle As System.Windows.Forms.Button
    Friend WithEvents Button_text57_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_text57_tmzle As System.Windows.Forms.Button
    Friend WithEvents Button_kodlar_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_kodlar_kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_kodlar_tmzle As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button_yardim As System.Windows.Forms.Button
    Friend WithEvents Button_pixel_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_line_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_rect_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_bar_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_circle_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_text57_kopyala As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_text57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_pixel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_line As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_rect As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_bar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_circle As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
