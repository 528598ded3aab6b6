Public Class Form1Tests

    <Fact>
    Public Sub StartOpensOnTheFirstTabWithLightTextAndTheNameShown()
        Using form As New Form1
            form.Show()
            Assert.Equal(3, form.MetroTabControl1.TabPages.Count)
            Assert.Equal(0, form.MetroTabControl1.SelectedIndex)
            Assert.Equal("light", form.frgtxt.SelectedItem)
            Assert.True(form.MetroToggle1.Checked)
        End Using
    End Sub

End Class
