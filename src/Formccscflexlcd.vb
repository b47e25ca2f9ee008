''' <summary>
''' Shows four C source texts from the program's resources, one in each text box, and on save calls
''' all four save routines in turn. Closing restores the main window and disposes this form, so the
''' next default instance starts with fresh text boxes.
''' </summary>
Public Class Formccscflexlcd

    Private Sub Formccscflexlcd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Resources.Resource1.flex_lcd_2x16
        TextBox2.Text = My.Resources.Resource1.flex_lcd_4x20
        TextBox3.Text = My.Resources.Resource1.lcd_ornek_2x16
        TextBox4.Text = My.Resources.Resource1.lcd_ornek_4x20
    End Sub

    ''' <summary>
    ''' Only the sub of the selected tab acts, so one save dialog opens.
    ''' </summary>
    Private Sub Button_kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kaydet.Click
        flex_lcd_dialog_0()
        flex_lcd_dialog_1()
        flex_lcd_dialog_2()
        flex_lcd_dialog_3()
    End Sub

    Private Sub Formccscflexlcd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub
End Class
