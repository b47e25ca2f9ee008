<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ccs_code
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
        Me.Text_dec = New System.Windows.Forms.TextBox()
        Me.Text_hex = New System.Windows.Forms.TextBox()
        Me.Button_ekle = New System.Windows.Forms.Button()
        Me.Button_kopyala = New System.Windows.Forms.Button()
        Me.Text_son = New System.Windows.Forms.TextBox()
        Me.Button_temizle = New System.Windows.Forms.Button()
        Me.Button_kopyala2 = New System.Windows.Forms.Button()
        Me.Radio_dec = New System.Windows.Forms.RadioButton()
        Me.Radio_hex = New System.Windows.Forms.RadioButton()
        Me.TextBox_const = New System.Windows.Forms.TextBox()
        Me.TextBox_kapanis = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Text_dec
        '
        Me.Text_dec.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_dec.Location = New System.Drawing.Point(12, 12)
        Me.Text_dec.Name = "Text_dec"
        Me.Text_dec.ReadOnly = True
        Me.Text_dec.Size = New System.Drawing.Size(341, 22)
        Me.Text_dec.TabIndex = 0
        Me.Text_dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_hex
        '
        Me.Text_hex.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_hex.Location = New System.Drawing.Point(12, 40)
        Me.Text_hex.Name = "Text_hex"
        Me.Text_hex.ReadOnly = True
        Me.Text_hex.Size = New System.Drawing.Size(341, 22)
        Me.Text_hex.TabIndex = 1
        Me.Text_hex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_ekle
        '
        Me.Button_ekle.Location = New System.Drawing.Point(197, 68)
        Me.Button_ekle.Name = "Button_ekle"
        Me.Button_ekle.Size = New System.Drawing.Size(75, 23)
        Me.Button_ekle.TabIndex = 2
        Me.Button_ekle.Text = "Ekle"
        Me.Button_ekle.UseVisualStyleBackColor = True
        '
        'Button_kopyala
        '
        Me.Button_kopyala.Location = New System.Drawing.Point(278, 68)
        Me.Button_kopyala.Name = "Button_kopyala"
        Me.Button_kopyala.Size = New System.Drawing.Size(75, 23)
        Me.Button_kopyala.TabIndex = 3
        Me.Button_kopyala.Text = "Kopyala"
        Me.Button_kopyala.UseVisualStyleBackColor = True
        '
        'Text_son
        '
        Me.Text_son.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_son.Location = New System.Drawing.Point(12, 142)
        Me.Text_son.Multiline = True
        Me.Text_son.Name = "Text_son"
        Me.Text_son.ReadOnly = True
        Me.Text_son.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Text_son.Size = New System.Drawing.Size(341, 118)
        Me.Text_son.TabIndex = 4
        '
        'Button_temizle
        '
        Me.Button_temizle.Location = New System.Drawing.Point(12, 294)
        Me.Button_temizle.Name = "Button_temizle"
        Me.Button_temizle.Size = New System.Drawing.Size(75, 23)
        Me.Button_temizle.TabIndex = 5
        Me.Button_temizle.Text = "Temizle"
        Me.Button_temizle.UseVisualStyleBackColor = True
        '
        'Button_kopyala2
        '
        Me.Button_kopyala2.Location = New System.Drawing.Point(278, 294)
        Me.Button_kopyala2.Name = "Button_kopyala2"
        Me.Button_kopyala2.Size = New System.Drawing.Size(75, 23)
        Me.Button_kopyala2.TabIndex = 6
        Me.Button_kopyala2.Text = "Kopyala"
        Me.Button_kopyala2.UseVisualStyleBackColor = True
        '
        'Radio_dec
        '
        Me.Radio_dec.AutoSize = True
        Me.Radio_dec.Location = New System.Drawing.Point(12, 68)
        Me.Radio_dec.Name = "Radio_dec"
        Me.Radio_dec.Size = New System.Drawing.Size(90, 17)
        Me.Radio_dec.TabIndex = 7
        Me.Radio_dec.TabStop = True
        Me.Radio_dec.Text = "Desimal Kodu"
        Me.Radio_dec.UseVisualStyleBackColor = True
        '
        'Radio_hex
        '
        Me.Radio_hex.AutoSize = True
        Me.Radio_hex.Location = New System.Drawing.Point(12, 91)
        Me.Radio_hex.Name = "Radio_hex"
        Me.Radio_hex.Size = New System.Drawing.Size(72, 17)
        Me.Radio_hex.TabIndex = 8
        Me.Radio_hex.TabStop = True
        Me.Radio_hex.Text = "Hex Kodu"
        Me.Radio_hex.UseVisualStyleBackColor = True
        '
        'TextBox_const
        '
        Me.TextBox_const.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_const.Location = New System.Drawing.Point(12, 114)
        Me.TextBox_const.Name = "TextBox_const"
        Me.TextBox_const.ReadOnly = True
        Me.TextBox_const.Size = New System.Drawing.Size(341, 22)
        Me.TextBox_const.TabIndex = 9
        Me.TextBox_const.Text = "const int8 lcd_custom_chars[] = {"
        '
        'TextBox_kapanis
        '
        Me.TextBox_kapanis.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox_kapanis.Location = New System.Drawing.Point(12, 266)
        Me.TextBox_kapanis.Name = "TextBox_kapanis"
        Me.TextBox_kapanis.ReadOnly = True
        Me.TextBox_kapanis.Size = New System.Drawing.Size(341, 22)
        Me.TextBox_kapanis.TabIndex = 10
        Me.TextBox_kapanis.Text = "};"
        '
        'Form_ccs_code
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 323)
        Me.Controls.Add(Me.TextBox_kapanis)
        Me.Controls.Add(Me.TextBox_const)
        Me.Controls.Add(Me.Radio_hex)
        Me.Controls.Add(Me.Radio_dec)
        Me.Controls.Add(Me.Button_kopyala2)
        Me.Controls.Add(Me.Button_temizle)
        Me.Controls.Add(Me.Text_son)
        Me.Controls.Add(Me.Button_kopyala)
        Me.Controls.Add(Me.Button_ekle)
        Me.Controls.Add(Me.Text_hex)
        Me.Controls.Add(Me.Text_dec)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form_ccs_code"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CCS C Kod Üreteci - RALNEZO"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text_dec As System.Windows.Forms.TextBox
    Friend WithEvents Text_hex As System.Windows.Forms.TextBox
    Friend WithEvents Button_ekle As System.Windows.Forms.Button
    Friend WithEvents Button_kopyala As System.Windows.Forms.Button
    Friend WithEvents Text_son As System.Windows.Forms.TextBox
    Friend WithEvents Button_temizle As System.Windows.Forms.Button
    Friend WithEvents Button_kopyala2 As System.Windows.Forms.Button
    Friend WithEvents Radio_dec As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_hex As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_const As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_kapanis As System.Windows.Forms.TextBox
End Class
