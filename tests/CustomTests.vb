''' <summary>
''' Each Answer is queued before the quality list is set to "Custom...", since ShowDialog blocks and
''' the reply runs from the timer while the dialog is up. In the audio test, a Button1 reply sets
''' the fragment from the chosen bitrate. A later Button1 reply keeps the dialog's last choice, and
''' a Button2 reply leaves the earlier fragment unchanged. After a switch to AC3 the dialog is
''' expected to start at its first entry, 512, with afirst back to 0. The video test expects a
''' fragment from the first entries after a switch to FLV, with first cleared, and then one from
''' chosen entries after a switch to MP4.
''' </summary>
Public Class CustomTests
    <Fact()> Public Sub AudioDialogMakesTheBitrateAndKeepsTheChoice()
        Dim main As Form1 = MainWindow()
        Dim acustomcut As acustomcut = MP3_Splitter.My.MyProject.Forms.acustomcut
        main.ComboBox1.SelectedItem = "MP3"
        Answer(acustomcut, Sub()
                   acustomcut.ComboBox5.SelectedItem = "64"
                   acustomcut.Button1.PerformClick()
               End Sub)
        main.ComboBox3.SelectedItem = "Custom..."
        Assert.Equal("-ab 64k", main.quality())

        main.ComboBox3.SelectedItem = "High"
        Answer(acustomcut, Sub() acustomcut.Button1.PerformClick())
        main.ComboBox3.SelectedItem = "Custom..."
        Assert.Equal("-ab 64k", main.quality())

        main.ComboBox3.SelectedItem = "High"
        Answer(acustomcut, Sub()
                   acustomcut.ComboBox5.SelectedItem = "32"
                   acustomcut.Button2.PerformClick()
               End Sub)
        main.ComboBox3.SelectedItem = "Custom..."
        Assert.Equal("-ab 64k", main.quality())

        main.ComboBox1.SelectedItem = "AC3"
        Answer(acustomcut, Sub() acustomcut.Button1.PerformClick())
        main.ComboBox3.SelectedItem = "Custom..."
        Assert.Equal("-ab 512k", main.quality())
        Assert.Equal(0, main.afirst)
    End Sub

    <Fact()> Public Sub VideoDialogMakesTheSettingsFromFirstEntriesAfterASwitch()
        Dim main As Form1 = MainWindow()
        Dim vcustomcut As vcustomcut = MP3_Splitter.My.MyProject.Forms.vcustomcut
        main.ComboBox1.SelectedItem = "FLV"
        Answer(vcustomcut, Sub() vcustomcut.Button1.PerformClick())
        main.ComboBox3.SelectedItem = "Custom..."
        Assert.Equal("-b 8192k -r 30 -s 128x96 -aspect 4:3 -ab 64k", main.quality())
        Assert.Equal(0, main.first)

        main.ComboBox1.SelectedItem = "MP4"
        Answer(vcustomcut, Sub()
                   vcustomcut.ComboBox1.SelectedItem = "512"
                   vcustomcut.ComboBox2.SelectedItem = "24"
                   vcustomcut.ComboBox3.SelectedItem = "640x480"
                   vcustomcut.ComboBox4.SelectedItem = "16:9"
                   vcustomcut.ComboBox5.SelectedItem = "64"
                   vcustomcut.Button1.PerformClick()
               End Sub)
        main.ComboBox3.SelectedItem = "Custom..."
        Assert.Equal("-b 512k -r 24 -s 640x480 -aspect 16:9 -ab 64k", main.quality())
    End Sub
End Class
