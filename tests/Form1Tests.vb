Public Class Form1Tests

    <Fact>
    Public Sub ToggleEnabledFlipsTheComboBoxOnEachClick()
        Using form As New ComboTesting.Form1
            form.Show()
            form.Button1.PerformClick()
            Assert.False(form.ComboBox1.Enabled)
            form.Button1.PerformClick()
            Assert.True(form.ComboBox1.Enabled)
        End Using
    End Sub

End Class
