''' <summary>
''' Opens the about window and checks its GPL text and 16-pixel icon.
''' </summary>
Public Class Form2Tests
    <Fact()> Public Sub AboutWindowHoldsItsTextAndIcon()
        Dim about As New Form2
        Assert.Contains("GPL", about.RichTextBox1.Text)
        Assert.Equal(16, about.Icon.Width)
    End Sub
End Class
