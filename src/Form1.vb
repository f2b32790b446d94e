' Each Button1 click inverts ComboBox1's current Enabled state, so repeated clicks alternate it.
Imports MicroFour.StrataFrame.UI.Windows.Forms


Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComboBox1.Enabled = Not ComboBox1.Enabled
    End Sub
End Class
