''' <summary>
''' Builds an LCD custom-character routine in MikroPascal, MikroBasic or MikroC as text and shows it
''' in TextBox1. The language comes from Form1.mikropbchangisi, and the byte list comes from
''' Form1.mikropbcdesimal. The combo box sets karakter_hafizasi, the argument of the generated
''' LCD_Cmd call. Each combo change calls bak, which rebuilds the whole text. Closing the form
''' restores Form1's window and disposes this form.
''' </summary>
Public Class Formmikropbc
    Dim yazi As String = ""
    Dim karakter_hafizasi As String = ""
    Public Sub bak()
        ' Only values 1 to 3 are handled. Any other value leaves the label, title and text box as
        ' they were.
        If Form1.mikropbchangisi = 1 Then Label1.Text = "MikroPascal" : Me.Text = "MikroPascal Kodu - RALNEZO" : mikropascal()
        If Form1.mikropbchangisi = 2 Then Label1.Text = "MikroBasic" : Me.Text = "MikroBasic Kodu - RALNEZO" : mikrobasic()
        If Form1.mikropbchangisi = 3 Then Label1.Text = "MikroC" : Me.Text = "MikroC Kodu - RALNEZO" : mikroc()
    End Sub

    Private Sub Formmikropbc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form1 is set back to Normal here, so it reappears whichever way this form is closed.
        Form1.WindowState = FormWindowState.Normal : Me.Dispose()
    End Sub

    Private Sub Formmikropbc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The index is set before bak runs so that SelectedIndexChanged fills karakter_hafizasi
        ' first. Otherwise the first generated LCD_Cmd call would get an empty argument.
        ComboBox1.SelectedIndex = 0
        bak()
        Button1.Select() : Button1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Public Sub mikropascal()
        ' mikropbcdesimal is inserted verbatim between the brackets. The generated code declares
        ' eight bytes and reads indices 0 to 7, so the list is expected to hold eight
        ' comma-separated values.
        yazi = "const character: array[0..7] of byte = (" & Form1.mikropbcdesimal & ");" & vbCrLf & vbCrLf &
        "procedure CustomChar(pos_row, pos_char: Byte);" & vbCrLf &
        "var i: Byte;" & vbCrLf &
        "begin" & vbCrLf &
        "  LCD_Cmd(" & karakter_hafizasi & ");" & vbCrLf &
        "  for i := 0 to 7 do LCD_Chr_Cp(character[i]);" & vbCrLf &
        "  LCD_Cmd(LCD_RETURN_HOME);" & vbCrLf &
        "  LCD_Chr(pos_row, pos_char, 0);" & vbCrLf &
        "end;"
        TextBox1.Text = yazi
    End Sub
    Public Sub mikrobasic()
        yazi = "const character as byte[8] = (" & Form1.mikropbcdesimal & ")" & vbCrLf & vbCrLf &
        "sub procedure CustomChar(dim pos_row as byte, dim pos_char as byte)" & vbCrLf &
        "  dim i as byte" & vbCrLf &
        "    LCD_Cmd(" & karakter_hafizasi & ")" & vbCrLf &
        "    for i = 0 to 7" & vbCrLf &
        "      LCD_Chr_Cp(character[i])" & vbCrLf &
        "    next i" & vbCrLf &
        "    LCD_Cmd(LCD_RETURN_HOME)" & vbCrLf &
        "    LCD_Chr(pos_row, pos_char, 0)" & vbCrLf &
        "end sub"
        TextBox1.Text = yazi
    End Sub
    Public Sub mikroc()
        yazi = "const char character[] = {" & Form1.mikropbcdesimal & "};" & vbCrLf & vbCrLf &
        "void CustomChar(char pos_row, char pos_char) {" & vbCrLf &
        "  char i;" & vbCrLf &
        "    LCD_Cmd(" & karakter_hafizasi & ");" & vbCrLf &
        "    for (i = 0; i<=7; i++) LCD_Chr_Cp(character[i]);" & vbCrLf &
        "    LCD_Cmd(LCD_RETURN_HOME);" & vbCrLf &
        "    LCD_Chr(pos_row, pos_char, 0);" & vbCrLf &
        "}"
        TextBox1.Text = yazi
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clipboard errors are skipped, and the message appears only when the copy worked.
        On Error Resume Next
        Clipboard.Clear() : Clipboard.SetText(TextBox1.Text) : If Err.Number = 0 Then MsgBox("Kopyalandı.")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each step adds 8, so index n gives 64 + 8n. For example, index 3 gives 88. An index
        ' outside 0 to 7 keeps the previous value.
        If ComboBox1.SelectedIndex = 0 Then karakter_hafizasi = "64"
        If ComboBox1.SelectedIndex = 1 Then karakter_hafizasi = "72"
        If ComboBox1.SelectedIndex = 2 Then karakter_hafizasi = "80"
        If ComboBox1.SelectedIndex = 3 Then karakter_hafizasi = "88"
        If ComboBox1.SelectedIndex = 4 Then karakter_hafizasi = "96"
        If ComboBox1.SelectedIndex = 5 Then karakter_hafizasi = "104"
        If ComboBox1.SelectedIndex = 6 Then karakter_hafizasi = "112"
        If ComboBox1.SelectedIndex = 7 Then karakter_hafizasi = "120"
        ' The text is regenerated immediately, so the shown code always matches the current
        ' selection.
        bak()
    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ' The highlight stays until MouseLeave restores the default control color.
        TextBox1.BackColor = Color.LightBlue
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        TextBox1.BackColor = SystemColors.Control
    End Sub
End Class
