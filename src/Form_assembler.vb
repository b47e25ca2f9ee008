''' <summary>
''' Lets the user build up text in Text_son by adding the contents of Text_hex as new lines, copy
''' either box to the clipboard, and clear Text_son. Each button's hover handler tints the box or
''' boxes linked to that button, and its leave handler restores the system control colour. On load
''' the form calls Module_assembler.bak. On close it sets Form1's window state back to normal and
''' disposes itself.
''' </summary>
Public Class Form_assembler

    Private Sub Button_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ekle.Click
        ' The line break goes before the new text, so the first add into an empty Text_son leaves
        ' an empty first line. For example, "" followed by "A1" gives a line break and then "A1".
        Text_son.Text = Text_son.Text + vbNewLine + Text_hex.Text
    End Sub

    Private Sub Button_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.Click
        Clipboard.Clear()
        Clipboard.SetText(Text_hex.Text)
    End Sub

    ''' <summary>
    ''' Hovering tints TextBox_tanimlama and Text_son together, while the click below copies only
    ''' Text_son.
    ''' </summary>
    Private Sub Button_kopyala2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala2.MouseHover
        TextBox_tanimlama.BackColor = Color.LightBlue
        Text_son.BackColor = Color.LightBlue
    End Sub

    Private Sub Button_kopyala2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala2.MouseLeave
        TextBox_tanimlama.BackColor = SystemColors.Control
        Text_son.BackColor = SystemColors.Control
    End Sub

    Private Sub Button_temizle_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.MouseHover
        Text_son.BackColor = Color.LightYellow
    End Sub

    Private Sub Button_temizle_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.MouseLeave
        Text_son.BackColor = SystemColors.Control
    End Sub

    Private Sub Button_ekle_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ekle.MouseHover
        Text_hex.BackColor = Color.LightGreen
    End Sub

    Private Sub Button_ekle_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ekle.MouseLeave
        Text_hex.BackColor = SystemColors.Control
    End Sub
    Private Sub Button_kopyala_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.MouseHover
        Text_hex.BackColor = Color.LightBlue
    End Sub
    Private Sub Button_kopyala_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.MouseLeave
        Text_hex.BackColor = SystemColors.Control
    End Sub
    ''' <summary>
    ''' Only Text_son is cleared; Text_hex keeps its text, so it can be added again.
    ''' </summary>
    Private Sub Button_temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.Click
        Text_son.Text = ""
    End Sub

    Private Sub Button_kopyala2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala2.Click
        Clipboard.Clear()
        ' The "fonts:" prefix sits directly before the first line, and the clipboard text is never
        ' empty even when Text_son is.
        Clipboard.SetText("fonts:" + Text_son.Text)
    End Sub

    Private Sub Form_assembler_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form1 is reached through its default instance.
        Form1.WindowState = FormWindowState.Normal
        Dispose()
    End Sub

    Private Sub Form_assembler_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Module_assembler.bak()
    End Sub
End Class
