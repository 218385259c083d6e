''' <summary>
''' Cutting 2 to 5 seconds of a 10 s MP3 tone into WAV is expected to write in_cut.wav beside the
''' source: pcm_s16le audio, 5 - 2 = 3 s long. Choosing MP4 first makes MP3 a real change, so its
''' seven-entry list resets to "Same Quality", which adds no preset. The six-entry 3GP list lacks
''' that entry, so its first item is the very-high preset. An empty source gives the prompt, and a
''' failing 3GP cut returns ffmpeg's error tail.
''' </summary>
Public Class Form1Tests
    <Fact()> Public Sub CutsThePartIntoTheChosenFormat()
        Dim main As Form1 = MainWindow()
        main.TextBox1.Text = MakeSource("in.mp3")
        main.TextBox2.Text = "2"
        main.TextBox3.Text = "5"
        main.ComboBox1.SelectedItem = "WAV"
        main.ComboBox3.SelectedItem = "High"
        Dim output As String = Path.ChangeExtension(main.TextBox1.Text, Nothing) & "_cut.wav"
        Assert.Equal("Written to " & output, main.cutfile())
        Assert.Equal("pcm_s16le" & vbLf & "3.000000", Probe(output, "stream=codec_name:format=duration"))
    End Sub

    <Fact()> Public Sub QualityNamesThePresetOfTheChosenFormat()
        Dim main As Form1 = MainWindow()
        main.ComboBox1.SelectedItem = "MP4"
        main.ComboBox1.SelectedItem = "MP3"
        Assert.Equal(7, main.ComboBox3.Items.Count)
        Assert.Equal("Same Quality", main.ComboBox3.Text)
        Assert.Equal("", main.quality())
        main.ComboBox3.SelectedItem = "Very High"
        Assert.Equal(mcaCustom.qVeryHigh, main.quality())

        main.ComboBox1.SelectedItem = "3GP"
        Assert.Equal(6, main.ComboBox3.Items.Count)
        Assert.Equal(mcvCustom.qVeryHigh, main.quality())
        main.ComboBox3.SelectedItem = "Very Low"
        Assert.Equal(mcvCustom.qVeryLow, main.quality())
    End Sub

    <Fact()> Public Sub ReportsWhatWentWrong()
        Dim main As Form1 = MainWindow()
        main.TextBox1.Text = ""
        Assert.Equal("Choose a source file first.", main.cutfile())

        main.TextBox1.Text = MakeSource("in.mp4")
        main.ComboBox1.SelectedItem = "3GP"
        Dim message As String = main.cutfile()
        Assert.StartsWith("ffmpeg failed:", message)
        Assert.Contains("libfaac", message)
    End Sub
End Class
