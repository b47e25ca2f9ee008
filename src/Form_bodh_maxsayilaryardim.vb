''' <summary>
''' The largest value of each width in each base, as the converter's limits give them.
''' </summary>
Public Class Form_bodh_maxsayilaryardim
    Private Sub Form_bodh_maxsayilaryardim_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
