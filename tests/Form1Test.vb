''' <summary>
''' Builds a Form1 and checks its generated controls: their count, lookup by name, default text, and
''' that its radio buttons exclude each other.
''' </summary>
Public Class Form1Test
    <Fact>
    Sub HoldsItsControls()
        Dim f As New Form1
        Assert.Equal(23, f.Controls.Count)
        Assert.Same(f.RadioButton7, f.Controls("RadioButton7"))
        Assert.Equal("Label5", f.Label5.Text)
        Assert.Equal("", f.TextBox12.Text)
        f.RadioButton1.Checked = True
        f.RadioButton2.Checked = True
        Assert.False(f.RadioButton1.Checked)
    End Sub
End Class
