Public Class Form1
    Private Sub Form1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LabelChar.Text = e.KeyChar
        ' Asc turns the pressed key's character into its numeric code, e.g. 65 for "A".
        LabelAsc.Text = Asc(e.KeyChar)
    End Sub
End Class
