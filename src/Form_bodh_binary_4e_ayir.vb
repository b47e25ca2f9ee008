Imports System.Windows.Forms
Imports System.Drawing

Public Class Form_bodh_binary_4e_ayir
    'Form sınıfından türediğimiz için izleme ya da diğer işlemleri vb olay doğalı olarak kullanabiliriz.
    'Örneğin olay izleyicmiz form yüklenmeden önce dönmek istersek load olayı öncesinde istediğimizi yaparız vb.
    Private Sub Form_bodh_binary_4e_ayir_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Form kapandığında bellekten temizle ki işgal etmesin.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Unchecking first makes the later Checked = True a real change, so CheckedChanged fires and
    ''' dortluk_ayir fills the box when the dialog opens.
    ''' </summary>
    Private Sub Form_bodh_binary_4e_ayir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Teker teker seçili değil hale dönüştürmek yerine programatik olarak toplu nesneleri seçili değil hale dönüştürelim bu yarayış bir biçimde.
        'Sadece 1 tanesini seçili değil hale getirelim yoksa bunlar aynı gruba aittir ve "Aşama" daki durumların hepsini etkilerler. 
        RadioButton1.Checked = False 'Güvenlik için şartsız olarak seçili değil hale getiriyoruz.
        'Eşitlik ayraç solda durduğu için eşittir operatörü kullanılmış. 
        If Form_bodh_ceviri.RadioButton_4bit.Checked = True Then
            ' Group size may not exceed the word width: 4-bit allows only 4-digit groups, 8-bit
            ' adds 8, and 16- and 32-bit allow all three. If no width is checked, all three stay
            ' enabled as set in the designer.
            RadioButton1.Enabled = True
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
        ElseIf Form_bodh_ceviri.RadioButton_8bit.Checked = True Then
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = False
        ElseIf Form_bodh_ceviri.RadioButton_16bit.Checked = True Then
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
        ElseIf Form_bodh_ceviri.RadioButton_32bit.Checked = True Then
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
        End If
        RadioButton1.Checked = True 'En olay sonunda kullanıcı herhangi bir şey yapmadan hangisi aktif ise o işlemi ekrana gönderelim.
    End Sub
    Sub dortluk_ayir()
        'Rakamları 4'l olark böl.
        Dim gecici As String
        gecici = ""
        Dim ayrac As String = " " 'Space sızıntılarını engellemesi açısından bir değişkende saklıyoruz.
        Dim karsilastir As Integer = Form_bodh_ceviri.TextBox_binary.TextLength - 1 'text uzunluğu adresleme için 1 eksiğini bulmalıyız.
        ' Steps from 0 to length-1 by 4 and appends a space after each group, so "10101010" gives
        ' i = 0, 4 and "1010 1010 ".
        For i = 0 To karsilastir Step 4
            ' Reading through Select also moves the selection in the main window's binary box.
            Form_bodh_ceviri.TextBox_binary.Select(i, 4) '4'l Verileri gez.
            gecici = gecici & Form_bodh_ceviri.TextBox_binary.SelectedText
            ' True only when length-1 is a multiple of 4 (length 1, 5, 9), that is when the last
            ' group is a single digit.
            If i = Form_bodh_ceviri.TextBox_binary.TextLength - 1 Then
                '' Hiç birşey yapma
            Else
                gecici = gecici & ayrac
            End If
        Next

        TextBox1.Text = gecici
        ' Keeps all but a trailing space, so "1010 1010 " becomes "1010 1010" and "1010 1" stays.
        TextBox1.Select(0, RTrim(gecici).Length)
        TextBox1.Text = TextBox1.SelectedText

    End Sub

    Sub sekizlik_ayir()
        '8'lik böl.
        Dim gecici As String
        gecici = ""
        Dim ayrac As String = " " 'Space sızıntılarını engellemesi açısından bir değişkende saklıyoruz.
        Dim karsilastir As Integer = Form_bodh_ceviri.TextBox_binary.TextLength - 1 'text uzunluğu adresleme için 1 eksiğini bulmalıyız.
        ' Same scheme with 8-digit groups: 32 digits give four groups and three spaces after the
        ' trim.
        For i = 0 To karsilastir Step 8
            Form_bodh_ceviri.TextBox_binary.Select(i, 8) '8'li Verileri gez.
            gecici = gecici & Form_bodh_ceviri.TextBox_binary.SelectedText
            If i = Form_bodh_ceviri.TextBox_binary.TextLength - 1 Then
                '' Hiç birşey yapma
            Else
                gecici = gecici & ayrac
            End If
        Next

        TextBox1.Text = gecici
        TextBox1.Select(0, RTrim(gecici).Length)
        TextBox1.Text = TextBox1.SelectedText

    End Sub

    Sub onaltilik_ayir()
        '16'lik böl.
        Dim gecici As String
        gecici = ""
        Dim ayrac As String = " " 'Space sızıntılarını engellemesi açısından bir değişkende saklıyoruz.
        Dim karsilastir As Integer = Form_bodh_ceviri.TextBox_binary.TextLength - 1 'text uzunluğu adresleme için 1 eksiğini bulmalıyız.
        For i = 0 To karsilastir Step 16
            Form_bodh_ceviri.TextBox_binary.Select(i, 16) '16'lı Verileri gez.
            gecici = gecici & Form_bodh_ceviri.TextBox_binary.SelectedText
            If i = Form_bodh_ceviri.TextBox_binary.TextLength - 1 Then
                '' Hiç birşey yapma
            Else
                gecici = gecici & ayrac
            End If
        Next

        TextBox1.Text = gecici
        TextBox1.Select(0, RTrim(gecici).Length)
        TextBox1.Text = TextBox1.SelectedText

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'kapat
        Me.Close()
    End Sub

    Private Sub Button_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.Click
        ' Clipboard.SetText throws for an empty string, so with no digits only the clear runs.
        Clipboard.Clear()
        If TextBox1.TextLength > 0 Then Clipboard.SetText(TextBox1.Text)
    End Sub

    Private Sub Button_kopyala_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.MouseHover
        TextBox1.BackColor = Drawing.Color.LightBlue
    End Sub

    Private Sub Button_kopyala_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.MouseLeave
        TextBox1.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when this button is unchecked, so this grouping also runs when
    ''' another size is picked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        dortluk_ayir()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        sekizlik_ayir()
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        onaltilik_ayir()
    End Sub
End Class
