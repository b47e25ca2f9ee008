<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_assembler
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
        Me.Text_hex = New System.Windows.Forms.TextBox()
        Me.Text_son = New System.Windows.Forms.TextBox()
        Me.Button_kopyala = New System.Windows.Forms.Button()
        Me.Button_ekle = New System.Windows.Forms.Button()
        Me.TextBox_tanimlama = New System.Windows.Forms.TextBox()
        Me.Button_kopyala2 = New System.Windows.Forms.Button()
        Me.Button_temizle = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text_hex
        '
        Me.Text_hex.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_hex.Location = New System.Drawing.Point(12, 12)
        Me.Text_hex.Name = "Text_hex"
        Me.Text_hex.ReadOnly = True
        Me.Text_hex.Size = New System.Drawing.Size(372, 22)
        Me.Text_hex.TabIndex = 2
        Me.Text_hex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_son
        '
        Me.Text_son.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_son.Location = New System.Drawing.Point(12, 97)
        Me.Text_son.Multiline = True
        Me.Text_son.Name = "Text_son"
        Me.Text_son.ReadOnly = True
        Me.Text_son.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Text_son.Size = New System.Drawing.Size(372, 118)
        Me.Text_son.TabIndex = 5
        '
        'Button_kopyala
        '
        Me.Button_kopyala.Location = New System.Drawing.Point(309, 40)
        Me.Button_kopyala.Name = "Button_kopyala"
        Me.Button_kopyala.Size = New System.Drawing.Size(75, 23)
        Me.Button_kopyala.TabIndex = 7
        Me.Button_kopyala.Text = "Kopyala"
        Me.Button_kopyala.UseVisualStyleBackColor = True
        '
        'Button_ekle
        '
        Me.Button_ekle.Location = New System.Drawing.Point(228, 40)
        Me.Button_ekle.Name = "Button_ekle"
        Me.Button_ekle.Size = New System.Drawing.Size(75, 23)
        Me.Button_ekle.TabIndex = 6
        Me.Button_ekle.Text = "Ekle"
        Me.Button_ekle.UseVisualStyleBackColor = True
        '
        'TextBox_tanimlama
        '
        Me.TextBox_tanimlama.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_tanimlama.Location = New System.Drawing.Point(12, 69)
        Me.TextBox_tanimlama.Name = "TextBox_tanimlama"
        Me.TextBox_tanimlama.ReadOnly = True
        Me.TextBox_tanimlama.Size = New System.Drawing.Size(372, 22)
        Me.TextBox_tanimlama.TabIndex = 10
        Me.TextBox_tanimlama.Text = "fonts:"
        '
        'Button_kopyala2
        '
        Me.Button_kopyala2.Location = New System.Drawing.Point(309, 220)
        Me.Button_kopyala2.Name = "Button_kopyala2"
        Me.Button_kopyala2.Size = New System.Drawing.Size(75, 23)
        Me.Button_kopyala2.TabIndex = 12
        Me.Button_kopyala2.Text = "Kopyala"
        Me.Button_kopyala2.UseVisualStyleBackColor = True
        '
        'Button_temizle
        '
        Me.Button_temizle.Location = New System.Drawing.Point(12, 221)
        Me.Button_temizle.Name = "Button_temizle"
        Me.Button_temizle.Size = New System.Drawing.Size(75, 23)
        Me.Button_temizle.TabIndex = 11
        Me.Button_temizle.Text = "Temizle"
        Me.Button_temizle.UseVisualStyleBackColor = True
        '
        'Form_assembler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 252)
        Me.Controls.Add(Me.Button_kopyala2)
        Me.Controls.Add(Me.Button_temizle)
        Me.Controls.Add(Me.TextBox_tanimlama)
        Me.Controls.Add(Me.Button_kopyala)
        Me.Controls.Add(Me.Button_ekle)
        Me.Controls.Add(Me.Text_son)
        Me.Controls.Add(Me.Text_hex)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form_assembler"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Assembler Kod Üreteci - RALNEZO"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text_hex As System.Windows.Forms.TextBox
    Friend WithEvents Text_son As System.Windows.Forms.TextBox
    Friend WithEvents Button_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_ekle As System.Windows.Forms.Button
    Friend WithEvents TextBox_tanimlama As System.Windows.Forms.TextBox
    Friend WithEvents Button_kopyala2 As System.Windows.Forms.Button
    Friend WithEvents Button_temizle As System.Windows.Forms.Button
End Class
