''' <summary>
''' Seven-segment digit designer. Button1 to Button7 are segments a to g; a lit segment adds its
''' weight (a 1, b 2, c 4, d 8, e 16, f 32, g 64) to the segment code.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Holds the sum of the weights of the lit segments, from 0 with all segments off to 127 with
    ''' all seven lit. In this class only segment and temizle change it.
    ''' </summary>
    Dim segment_kodu As Integer = 0

    Sub yaz()
        TextBox_dec.Text = CStr(segment_kodu)
        ' Hex adds no padding or prefix of its own, so 6 becomes "0x6" and 127 becomes "0x7F".
        TextBox_hex.Text = "0x" & Hex(segment_kodu)
    End Sub

    ''' <summary>
    ''' Toggles one segment in the on/off colours of Form1's dots.
    ''' </summary>
    Private Sub segment(ByVal dugme As Button, ByVal agirlik As Integer)
        ' Uses the same colour test as Form1.nokta: only the exact green counts as off, so a click
        ' on it lights the segment and adds its weight.
        If dugme.BackColor = Color.FromArgb(140, 189, 90) Then
            dugme.BackColor = Color.Black
            segment_kodu = segment_kodu + agirlik
        Else
            dugme.BackColor = Color.FromArgb(140, 189, 90)
            segment_kodu = segment_kodu - agirlik
        End If
        yaz()
    End Sub

    Sub temizle()
        ' Resetting all seven colours together with the code to 0 puts the next click on any
        ' segment on the adding branch.
        For Each dugme As Button In New Button() {Button1, Button2, Button3, Button4, Button5, Button6, Button7}
            dugme.BackColor = Color.FromArgb(140, 189, 90)
        Next
        segment_kodu = 0
        yaz()
    End Sub

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        segment(Button1, 1)
    End Sub

    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        segment(Button2, 2)
    End Sub

    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        segment(Button3, 4)
    End Sub

    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        segment(Button4, 8)
    End Sub

    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        segment(Button5, 16)
    End Sub

    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        segment(Button6, 32)
    End Sub

    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        segment(Button7, 64)
    End Sub

    ''' <summary>
    ''' Each digit button clears the segments first, since sayi7sModule only presses the segments
    ''' of its character.
    ''' </summary>
    Private Sub rakam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_0.Click, Button_1.Click, Button_2.Click, Button_3.Click, Button_4.Click, Button_5.Click, Button_6.Click, Button_7.Click, Button_8.Click, Button_9.Click, Button_a.Click, Button_b.Click, Button_c.Click, Button_d.Click, Button_e.Click
        temizle()
        ' The button's Text picks the character. A Text that matches none of the cases leaves
        ' every segment cleared and the code at 0.
        Select Case CType(sender, Button).Text
            Case "0" : sifir()
            Case "1" : bir()
            Case "2" : iki()
            Case "3" : uc()
            Case "4" : dort()
            Case "5" : bes()
            Case "6" : alti()
            Case "7" : yedi()
            Case "8" : sekiz()
            Case "9" : dokuz()
            Case "a" : a_harfi()
            Case "b" : b_harfi()
            Case "c" : c_harfi()
            Case "d" : d_harfi()
            Case "e" : e_harfi()
        End Select
    End Sub

    Private Sub Button_temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.Click
        temizle()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        yaz()
    End Sub

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.WindowState = FormWindowState.Normal
        ' Disposing after Form1 is restored lets the default instance be created again, so the
        ' next open starts with a code of 0.
        Me.Dispose()
    End Sub
End Class
