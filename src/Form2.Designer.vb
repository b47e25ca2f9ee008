<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Button_0 = New System.Windows.Forms.Button()
        Me.Button_1 = New System.Windows.Forms.Button()
        Me.Button_2 = New System.Windows.Forms.Button()
        Me.Button_3 = New System.Windows.Forms.Button()
        Me.Button_4 = New System.Windows.Forms.Button()
        Me.Button_5 = New System.Windows.Forms.Button()
        Me.Button_6 = New System.Windows.Forms.Button()
        Me.Button_7 = New System.Windows.Forms.Button()
        Me.Button_8 = New System.Windows.Forms.Button()
        Me.Button_9 = New System.Windows.Forms.Button()
        Me.Button_a = New System.Windows.Forms.Button()
        Me.Button_b = New System.Windows.Forms.Button()
        Me.Button_c = New System.Windows.Forms.Button()
        Me.Button_d = New System.Windows.Forms.Button()
        Me.Button_e = New System.Windows.Forms.Button()
        Me.Button_temizle = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_dec = New System.Windows.Forms.TextBox()
        Me.TextBox_hex = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(30, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 12)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(90, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(12, 60)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(90, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(12, 60)
        Me.Button3.TabIndex = 2
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(30, 164)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 12)
        Me.Button4.TabIndex = 3
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(18, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(12, 60)
        Me.Button5.TabIndex = 4
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(18, 32)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(12, 60)
        Me.Button6.TabIndex = 5
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(30, 92)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 12)
        Me.Button7.TabIndex = 6
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button_0
        '
        Me.Button_0.Location = New System.Drawing.Point(130, 20)
        Me.Button_0.Name = "Button_0"
        Me.Button_0.Size = New System.Drawing.Size(30, 23)
        Me.Button_0.TabIndex = 7
        Me.Button_0.Text = "0"
        Me.Button_0.UseVisualStyleBackColor = True
        '
        'Button_1
        '
        Me.Button_1.Location = New System.Drawing.Point(163, 20)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(30, 23)
        Me.Button_1.TabIndex = 8
        Me.Button_1.Text = "1"
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'Button_2
        '
        Me.Button_2.Location = New System.Drawing.Point(196, 20)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(30, 23)
        Me.Button_2.TabIndex = 9
        Me.Button_2.Text = "2"
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Button_3
        '
        Me.Button_3.Location = New System.Drawing.Point(229, 20)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(30, 23)
        Me.Button_3.TabIndex = 10
        Me.Button_3.Text = "3"
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Button_4
        '
        Me.Button_4.Location = New System.Drawing.Point(262, 20)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(30, 23)
        Me.Button_4.TabIndex = 11
        Me.Button_4.Text = "4"
        Me.Button_4.UseVisualStyleBackColor = True
        '
        'Button_5
        '
        Me.Button_5.Location = New System.Drawing.Point(130, 49)
        Me.Button_5.Name = "Button_5"
        Me.Button_5.Size = New System.Drawing.Size(30, 23)
        Me.Button_5.TabIndex = 12
        Me.Button_5.Text = "5"
        Me.Button_5.UseVisualStyleBackColor = True
        '
        'Button_6
        '
        Me.Button_6.Location = New System.Drawing.Point(163, 49)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(30, 23)
        Me.Button_6.TabIndex = 13
        Me.Button_6.Text = "6"
        Me.Button_6.UseVisualStyleBackColor = True
        '
        'Button_7
        '
        Me.Button_7.Location = New System.Drawing.Point(196, 49)
        Me.Button_7.Name = "Button_7"
        Me.Button_7.Size = New System.Drawing.Size(30, 23)
        Me.Button_7.TabIndex = 14
        Me.Button_7.Text = "7"
        Me.Button_7.UseVisualStyleBackColor = True
        '
        'Button_8
        '
        Me.Button_8.Location = New System.Drawing.Point(229, 49)
        Me.Button_8.Name = "Button_8"
        Me.Button_8.Size = New System.Drawing.Size(30, 23)
        Me.Button_8.TabIndex = 15
        Me.Button_8.Text = "8"
        Me.Button_8.UseVisualStyleBackColor = True
        '
        'Button_9
        '
        Me.Button_9.Location = New System.Drawing.Point(262, 49)
        Me.Button_9.Name = "Button_9"
        Me.Button_9.Size = New System.Drawing.Size(30, 23)
        Me.Button_9.TabIndex = 16
        Me.Button_9.Text = "9"
        Me.Button_9.UseVisualStyleBackColor = True
        '
        'Button_a
        '
        Me.Button_a.Location = New System.Drawing.Point(130, 78)
        Me.Button_a.Name = "Button_a"
        Me.Button_a.Size = New System.Drawing.Size(30, 23)
        Me.Button_a.TabIndex = 17
        Me.Button_a.Text = "a"
        Me.Button_a.UseVisualStyleBackColor = True
        '
        'Button_b
        '
        Me.Button_b.Location = New System.Drawing.Point(163, 78)
        Me.Button_b.Name = "Button_b"
        Me.Button_b.Size = New System.Drawing.Size(30, 23)
        Me.Button_b.TabIndex = 18
        Me.Button_b.Text = "b"
        Me.Button_b.UseVisualStyleBackColor = True
        '
        'Button_c
        '
        Me.Button_c.Location = New System.Drawing.Point(196, 78)
        Me.Button_c.Name = "Button_c"
        Me.Button_c.Size = New System.Drawing.Size(30, 23)
        Me.Button_c.TabIndex = 19
        Me.Button_c.Text = "c"
        Me.Button_c.UseVisualStyleBackColor = True
        '
        'Button_d
        '
        Me.Button_d.Location = New System.Drawing.Point(229, 78)
        Me.Button_d.Name = "Button_d"
        Me.Button_d.Size = New System.Drawing.Size(30, 23)
        Me.Button_d.TabIndex = 20
        Me.Button_d.Text = "d"
        Me.Button_d.UseVisualStyleBackColor = True
        '
        'Button_e
        '
        Me.Button_e.Location = New System.Drawing.Point(262, 78)
        Me.Button_e.Name = "Button_e"
        Me.Button_e.Size = New System.Drawing.Size(30, 23)
        Me.Button_e.TabIndex = 21
        Me.Button_e.Text = "e"
        Me.Button_e.UseVisualStyleBackColor = True
        '
        'Button_temizle
        '
        Me.Button_temizle.Location = New System.Drawing.Point(130, 107)
        Me.Button_temizle.Name = "Button_temizle"
        Me.Button_temizle.Size = New System.Drawing.Size(162, 23)
        Me.Button_temizle.TabIndex = 22
        Me.Button_temizle.Text = "Temizle"
        Me.Button_temizle.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Desimal:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(130, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Hex:"
        '
        'TextBox_dec
        '
        Me.TextBox_dec.Location = New System.Drawing.Point(192, 140)
        Me.TextBox_dec.Name = "TextBox_dec"
        Me.TextBox_dec.ReadOnly = True
        Me.TextBox_dec.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_dec.TabIndex = 25
        '
        'TextBox_hex
        '
        Me.TextBox_hex.Location = New System.Drawing.Point(192, 166)
        Me.TextBox_hex.Name = "TextBox_hex"
        Me.TextBox_hex.ReadOnly = True
        Me.TextBox_hex.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_hex.TabIndex = 26
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 196)
        Me.Controls.Add(Me.TextBox_hex)
        Me.Controls.Add(Me.TextBox_dec)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_temizle)
        Me.Controls.Add(Me.Button_e)
        Me.Controls.Add(Me.Button_d)
        Me.Controls.Add(Me.Button_c)
        Me.Controls.Add(Me.Button_b)
        Me.Controls.Add(Me.Button_a)
        Me.Controls.Add(Me.Button_9)
        Me.Controls.Add(Me.Button_8)
        Me.Controls.Add(Me.Button_7)
        Me.Controls.Add(Me.Button_6)
        Me.Controls.Add(Me.Button_5)
        Me.Controls.Add(Me.Button_4)
        Me.Controls.Add(Me.Button_3)
        Me.Controls.Add(Me.Button_2)
        Me.Controls.Add(Me.Button_1)
        Me.Controls.Add(Me.Button_0)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "7 Segment KarakterMatik - RALNEZO"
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
    Friend WithEvents Button_0 As System.Windows.Forms.Button
    Friend WithEvents Button_1 As System.Windows.Forms.Button
    Friend WithEvents Button_2 As System.Windows.Forms.Button
    Friend WithEvents Button_3 As System.Windows.Forms.Button
    Friend WithEvents Button_4 As System.Windows.Forms.Button
    Friend WithEvents Button_5 As System.Windows.Forms.Button
    Friend WithEvents Button_6 As System.Windows.Forms.Button
    Friend WithEvents Button_7 As System.Windows.Forms.Button
    Friend WithEvents Button_8 As System.Windows.Forms.Button
    Friend WithEvents Button_9 As System.Windows.Forms.Button
    Friend WithEvents Button_a As System.Windows.Forms.Button
    Friend WithEvents Button_b As System.Windows.Forms.Button
    Friend WithEvents Button_c As System.Windows.Forms.Button
    Friend WithEvents Button_d As System.Windows.Forms.Button
    Friend WithEvents Button_e As System.Windows.Forms.Button
    Friend WithEvents Button_temizle As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_dec As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_hex As System.Windows.Forms.TextBox
End Class
