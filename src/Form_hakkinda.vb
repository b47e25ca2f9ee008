''' <summary>
''' Fills Label2 with this machine's name when the form loads, and disposes the form once it closes.
''' </summary>
Public Class Form_hakkinda
    Private Sub Form_hakkinda_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Form_hakkinda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' My.Computer.Name returns the local computer's name.
        Label2.Text = My.Computer.Name
    End Sub
End Class
