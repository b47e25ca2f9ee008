<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_bodh_ceviri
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton_32bit = New System.Windows.Forms.RadioButton
        Me.RadioButton_16bit = New System.Windows.Forms.RadioButton
        Me.RadioButton_8bit = New System.Windows.Forms.RadioButton
        Me.RadioButton_4bit = New System.Windows.Forms.RadioButton
        Me.RadioButton_hex = New System.Windows.Forms.RadioButton
        Me.Button_Convert = New System.Windows.Forms.Button
        Me.BinaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AraçlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RadioButton_dec = New System.Windows.Forms.RadioButton
        Me.RadioButton_oct = New System.Windows.Forms.RadioButton
        Me.RadioButton_bin = New System.Windows.Forms.RadioButton
        Me.TextBox_hexadecimal = New System.Windows.Forms.TextBox
        Me.TextBox_decimal = New System.Windows.Forms.TextBox
        Me.TextBox_octal = New System.Windows.Forms.TextBox
        Me.TextBox_binary = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.YardımToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton_32bit)
        Me.GroupBox1.Controls.Add(Me.RadioButton_16bit)
        Me.GroupBox1.Controls.Add(Me.RadioButton_8bit)
        Me.GroupBox1.Controls.Add(Me.RadioButton_4bit)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(47, 252)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(244, 47)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bits"
        '
        'RadioButton_32bit
        '
        Me.RadioButton_32bit.AutoSize = True
        Me.RadioButton_32bit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_32bit.Location = New System.Drawing.Point(178, 20)
        Me.RadioButton_32bit.Name = "RadioButton_32bit"
        Me.RadioButton_32bit.Size = New System.Drawing.Size(56, 19)
        Me.RadioButton_32bit.TabIndex = 3
        Me.RadioButton_32bit.TabStop = True
        Me.RadioButton_32bit.Text = "32 Bit"
        Me.RadioButton_32bit.UseVisualStyleBackColor = True
        '
        'RadioButton_16bit
        '
        Me.RadioButton_16bit.AutoSize = True
        Me.RadioButton_16bit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_16bit.Location = New System.Drawing.Point(116, 20)
        Me.RadioButton_16bit.Name = "RadioButton_16bit"
        Me.RadioButton_16bit.Size = New System.Drawing.Size(56, 19)
        Me.RadioButton_16bit.TabIndex = 2
        Me.RadioButton_16bit.TabStop = True
        Me.RadioButton_16bit.Text = "16 Bit"
        Me.RadioButton_16bit.UseVisualStyleBackColor = True
        '
        'RadioButton_8bit
        '
        Me.RadioButton_8bit.AutoSize = True
        Me.RadioButton_8bit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_8bit.Location = New System.Drawing.Point(61, 20)
        Me.RadioButton_8bit.Name = "RadioButton_8bit"
        Me.RadioButton_8bit.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton_8bit.TabIndex = 1
        Me.RadioButton_8bit.TabStop = True
        Me.RadioButton_8bit.Text = "8 Bit"
        Me.RadioButton_8bit.UseVisualStyleBackColor = True
        '
        'RadioButton_4bit
        '
        Me.RadioButton_4bit.AutoSize = True
        Me.RadioButton_4bit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_4bit.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton_4bit.Name = "RadioButton_4bit"
        Me.RadioButton_4bit.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton_4bit.TabIndex = 0
        Me.RadioButton_4bit.TabStop = True
        Me.RadioButton_4bit.Text = "4 Bit"
        Me.RadioButton_4bit.UseVisualStyleBackColor = True
        '
        'RadioButton_hex
        '
        Me.RadioButton_hex.AutoSize = True
        Me.RadioButton_hex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_hex.Location = New System.Drawing.Point(12, 197)
        Me.RadioButton_hex.Name = "RadioButton_hex"
        Me.RadioButton_hex.Size = New System.Drawing.Size(104, 19)
        Me.RadioButton_hex.TabIndex = 33
        Me.RadioButton_hex.TabStop = True
        Me.RadioButton_hex.Text = "Hexadecimal :"
        Me.RadioButton_hex.UseVisualStyleBackColor = True
        '
        'Button_Convert
        '
        Me.Button_Convert.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button_Convert.Image = My.Resources.Resources.Redo18
        Me.Button_Convert.Location = New System.Drawing.Point(12, 305)
        Me.Button_Convert.Name = "Button_Convert"
        Me.Button_Convert.Size = New System.Drawing.Size(312, 40)
        Me.Button_Convert.TabIndex = 34
        Me.Button_Convert.Text = "Convert"
        Me.Button_Convert.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_Convert.UseVisualStyleBackColor = True
        '
        'BinaryToolStripMenuItem
        '
        Me.BinaryToolStripMenuItem.Name = "BinaryToolStripMenuItem"
        Me.BinaryToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.BinaryToolStripMenuItem.Text = "Binary sayısını ayırarak göster."
        '
        'AraçlarToolStripMenuItem
        '
        Me.AraçlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BinaryToolStripMenuItem})
        Me.AraçlarToolStripMenuItem.Name = "AraçlarToolStripMenuItem"
        Me.AraçlarToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AraçlarToolStripMenuItem.Text = "Araçlar"
        '
        'RadioButton_dec
        '
        Me.RadioButton_dec.AutoSize = True
        Me.RadioButton_dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_dec.Location = New System.Drawing.Point(12, 142)
        Me.RadioButton_dec.Name = "RadioButton_dec"
        Me.RadioButton_dec.Size = New System.Drawing.Size(77, 19)
        Me.RadioButton_dec.TabIndex = 32
        Me.RadioButton_dec.TabStop = True
        Me.RadioButton_dec.Text = "Decimal :"
        Me.RadioButton_dec.UseVisualStyleBackColor = True
        '
        'RadioButton_oct
        '
        Me.RadioButton_oct.AutoSize = True
        Me.RadioButton_oct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_oct.Location = New System.Drawing.Point(12, 87)
        Me.RadioButton_oct.Name = "RadioButton_oct"
        Me.RadioButton_oct.Size = New System.Drawing.Size(59, 19)
        Me.RadioButton_oct.TabIndex = 31
        Me.RadioButton_oct.TabStop = True
        Me.RadioButton_oct.Text = "Octal :"
        Me.RadioButton_oct.UseVisualStyleBackColor = True
        '
        'RadioButton_bin
        '
        Me.RadioButton_bin.AutoSize = True
        Me.RadioButton_bin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton_bin.Location = New System.Drawing.Point(12, 32)
        Me.RadioButton_bin.Name = "RadioButton_bin"
        Me.RadioButton_bin.Size = New System.Drawing.Size(65, 19)
        Me.RadioButton_bin.TabIndex = 30
        Me.RadioButton_bin.TabStop = True
        Me.RadioButton_bin.Text = "Binary :"
        Me.RadioButton_bin.UseVisualStyleBackColor = True
        '
        'TextBox_hexadecimal
        '
        Me.TextBox_hexadecimal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox_hexadecimal.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_hexadecimal.Location = New System.Drawing.Point(12, 222)
        Me.TextBox_hexadecimal.MaxLength = 2
        Me.TextBox_hexadecimal.Name = "TextBox_hexadecimal"
        Me.TextBox_hexadecimal.Size = New System.Drawing.Size(312, 24)
        Me.TextBox_hexadecimal.TabIndex = 25
        Me.TextBox_hexadecimal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_decimal
        '
        Me.TextBox_decimal.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_decimal.Location = New System.Drawing.Point(12, 167)
        Me.TextBox_decimal.MaxLength = 3
        Me.TextBox_decimal.Name = "TextBox_decimal"
        Me.TextBox_decimal.Size = New System.Drawing.Size(312, 24)
        Me.TextBox_decimal.TabIndex = 24
        Me.TextBox_decimal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_octal
        '
        Me.TextBox_octal.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_octal.Location = New System.Drawing.Point(12, 112)
        Me.TextBox_octal.MaxLength = 3
        Me.TextBox_octal.Name = "TextBox_octal"
        Me.TextBox_octal.Size = New System.Drawing.Size(312, 24)
        Me.TextBox_octal.TabIndex = 23
        Me.TextBox_octal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_binary
        '
        Me.TextBox_binary.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_binary.Location = New System.Drawing.Point(12, 57)
        Me.TextBox_binary.MaxLength = 8
        Me.TextBox_binary.Name = "TextBox_binary"
        Me.TextBox_binary.Size = New System.Drawing.Size(312, 24)
        Me.TextBox_binary.TabIndex = 22
        Me.TextBox_binary.Text = "00000000000000000000000000000000"
        Me.TextBox_binary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AraçlarToolStripMenuItem, Me.YardımToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(338, 24)
        Me.MenuStrip1.TabIndex = 36
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'YardımToolStripMenuItem
        '
        Me.YardımToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BitToolStripMenuItem})
        Me.YardımToolStripMenuItem.Name = "YardımToolStripMenuItem"
        Me.YardımToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.YardımToolStripMenuItem.Text = "Yardım"
        '
        'BitToolStripMenuItem
        '
        Me.BitToolStripMenuItem.Name = "BitToolStripMenuItem"
        Me.BitToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.BitToolStripMenuItem.Text = "Bin-Oct-Dec-Hex Maximum değerleri"
        '
        'Form_bodh_ceviri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(338, 355)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadioButton_hex)
        Me.Controls.Add(Me.Button_Convert)
        Me.Controls.Add(Me.RadioButton_dec)
        Me.Controls.Add(Me.RadioButton_oct)
        Me.Controls.Add(Me.RadioButton_bin)
        Me.Controls.Add(Me.TextBox_hexadecimal)
        Me.Controls.Add(Me.TextBox_decimal)
        Me.Controls.Add(Me.TextBox_octal)
        Me.Controls.Add(Me.TextBox_binary)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form_bodh_ceviri"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BIN - OCT - DEC - HEX Converter - RALNEZO"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_32bit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_16bit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_8bit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_4bit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_hex As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Convert As System.Windows.Forms.Button
    Friend WithEvents BinaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AraçlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton_dec As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_oct As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_bin As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_hexadecimal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_decimal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_octal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_binary As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents YardımToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
