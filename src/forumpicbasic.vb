''' <summary>
''' Regenerates the PicBasic output through Modulepicbasic.bak on load and whenever either combo box
''' changes; closing restores the main window and disposes this form.
''' </summary>
Public Class forumpicbasic

    Private Sub forumpicbasic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These assignments can also fire the change handler, so bak may run more than once while
        ' loading.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        Modulepicbasic.bak()
    End Sub

    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        Modulepicbasic.bak()
    End Sub

    Private Sub forumpicbasic_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub
End Class
