''' <summary>
''' Two modules hold shared, mutable conversion settings: an output extension, five quality presets
''' written as ffmpeg-style option strings, extra option strings, a flag that adds a "Same Quality"
''' choice, and pipe-separated lists of custom values. Each To... method overwrites these fields for
''' one target format and then calls its module's initializer. The initializer reads those fields to
''' rebuild Form1.ComboBox3 and the custom-option combo boxes on acustomcut or vcustomcut. The
''' fields persist, so values set by one To... call stay in place until another call replaces them.
''' </summary>
Module mcaCustom
    ''' <summary>
    ''' Extension with its leading dot; every To... method in this module replaces it with an audio
    ''' extension.
    ''' </summary>
    Public ToFormat As String = ".avi"
    ''' <summary>
    ''' These video-style defaults last only until the first audio To... call, which replaces all
    ''' five with "-ab" or "-ab"/"-ar" strings.
    ''' </summary>
    Public qVeryHigh As String = "-b 2048k  -r 30 -s 640x480 -ab 256k"
    Public qHigh As String = "-b 1024k -s 640x480 -ab 256k"
    Public qMedium As String = "-b 512k -s 320x240 -ab 128k"
    Public qLow As String = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
    Public qVeryLow As String = "-b 128k -s 176x144 -r 15 -ab 32k -ar 22050"
    ''' <summary>
    ''' Audio methods replace only addqualitya, so addquality keeps this value in this module.
    ''' </summary>
    Public addquality As String = "-vcodec mpeg4 -vtag divx "
    Public addqualitya As String = "-vcodec mpeg4 -vtag divx "
    ''' <summary>
    ''' When True, myinitializeA puts "Same Quality" first in the list; every audio method sets it
    ''' True.
    ''' </summary>
    Public EnableSameQuality As Boolean = False
    Public vBitrateCombo As String = "4096|2048|1024|512|256|128|64|32"
    Public vFramerateCombo As String = "30|24|15|7"
    Public vFramesizeCombo As String = "1024x768|852x480|800x600|704x576|640x480|640x350|352x288|320x240|320x200|176x144|160x120|128x96"
    Public vAspectratioCombo As String = "4:3|16:9"
    ''' <summary>
    ''' Split at each "|", so this default gives four audio bitrate choices: 256, 128, 64 and 32,
    ''' with no unit suffix.
    ''' </summary>
    Public aBitrateCombo As String = "256|128|64|32"


    ''' <summary>
    ''' A cutter of 0 rebuilds both lists; any other value leaves every control untouched, because
    ''' the whole body sits inside the cutter = 0 test.
    ''' </summary>
    Public Sub myinitializeA(ByVal cutter As Integer)

            If cutter = 0 Then

            ' mcvCustom sets Form1.first at this point instead, so each module touches its own
            ' flag on Form1.
            Form1.afirst = 1
            ' Clearing before adding keeps repeated format switches from appending duplicate
            ' entries.
            Form1.ComboBox3.Items.Clear()

            acustomcut.ComboBox5.Items.Clear()




            ' Items after this shift by one depending on the flag: "Very High" is item 1 when it
            ' is set and item 0 otherwise.
            If EnableSameQuality = True Then
                Form1.ComboBox3.Items.Add("Same Quality")
            End If
            Form1.ComboBox3.Items.Add("Very High")
            Form1.ComboBox3.Items.Add("High")
            Form1.ComboBox3.Items.Add("Medium")
            Form1.ComboBox3.Items.Add("Low")
            Form1.ComboBox3.Items.Add("Very Low")
            Form1.ComboBox3.Items.Add("Custom...")





            ' After ToMP3, "1024|512|256|128|64|32" splits into six entries, so ComboBox5 ends up
            ' with six items.
            For Each item As String In aBitrateCombo.Split("|")

                acustomcut.ComboBox5.Items.Add(item)

            Next


            End If




    End Sub
    ''' <summary>
    ''' A call with no argument passes 0 for cutter, so Form1's quality list is rebuilt as well.
    ''' </summary>
    Public Sub ToMP3(Optional ByVal cutter As Integer = 0)


        ToFormat = ".mp3"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        ' "-vn" tells ffmpeg to drop the video stream, so only audio is written.
        addqualitya = "-vn "
        EnableSameQuality = True
        aBitrateCombo = "1024|512|256|128|64|32"

        ' Must run last, because myinitializeA reads EnableSameQuality and aBitrateCombo, which
        ' are set just above.
        myinitializeA(cutter)
    End Sub
    ''' <summary>
    ''' Apart from the extension, it sets the same values as ToMP3.
    ''' </summary>
    Public Sub ToWAV(Optional ByVal cutter As Integer = 0)
        ToFormat = ".wav"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        addqualitya = "-vn "
        EnableSameQuality = True
        aBitrateCombo = "1024|512|256|128|64|32"
        myinitializeA(cutter)
    End Sub
    Public Sub ToAAC(Optional ByVal cutter As Integer = 0)
        ToFormat = ".aac"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        addqualitya = "-vn "
        EnableSameQuality = True
        aBitrateCombo = "1024|512|256|128|64|32"
        myinitializeA(cutter)
    End Sub
    ''' <summary>
    ''' Differs from ToMP3 only in the extension and the extra audio codec option.
    ''' </summary>
    Public Sub ToWMA(Optional ByVal cutter As Integer = 0)
        ToFormat = ".wma"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        ' "-acodec wmav2" selects the WMA v2 encoder; the trailing space matches the other
        ' addqualitya values.
        addqualitya = "-vn -acodec wmav2 "
        EnableSameQuality = True
        aBitrateCombo = "1024|512|256|128|64|32"
        myinitializeA(cutter)
    End Sub
    ''' <summary>
    ''' Same settings as ToMP3 except the extension.
    ''' </summary>
    Public Sub ToFLAC(Optional ByVal cutter As Integer = 0)
        ToFormat = ".flac"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        addqualitya = "-vn "
        EnableSameQuality = True
        aBitrateCombo = "1024|512|256|128|64|32"
        myinitializeA(cutter)
    End Sub
    ''' <summary>
    ''' Same settings as ToMP3 except the extension.
    ''' </summary>
    Public Sub ToM4A(Optional ByVal cutter As Integer = 0)
        ToFormat = ".m4a"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        addqualitya = "-vn "
        EnableSameQuality = True
        aBitrateCombo = "1024|512|256|128|64|32"
        myinitializeA(cutter)
    End Sub
    ''' <summary>
    ''' The custom bitrate list here tops out at 512, giving five entries instead of six, while
    ''' qVeryHigh still asks for 512k.
    ''' </summary>
    Public Sub ToAC3(Optional ByVal cutter As Integer = 0)
        ToFormat = ".ac3"
        qVeryHigh = "-ab 512k"
        qHigh = "-ab 256k"
        qMedium = "-ab 128k"
        qLow = "-ab 64k -ar 22050"
        qVeryLow = "-ab 32k -ar 22050"
        addqualitya = "-vn "
        EnableSameQuality = True
        aBitrateCombo = "512|256|128|64|32"
        myinitializeA(cutter)
    End Sub
End Module
''' <summary>
''' Video counterpart of mcaCustom with the same member names; because both modules declare ToFormat
''' and the rest, outside code has to qualify them with the module name.
''' </summary>
Module mcvCustom

    Public ToFormat As String = ".avi"
    Public qVeryHigh As String = "-b 2048k  -r 30 -s 640x480 -ab 256k"
    Public qHigh As String = "-b 1024k -s 640x480 -ab 256k"
    Public qMedium As String = "-b 512k -s 320x240 -ab 128k"
    Public qLow As String = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
    Public qVeryLow As String = "-b 128k -s 176x144 -r 15 -ab 32k -ar 22050"
    Public addquality As String = "-vcodec mpeg4 -vtag divx "
    Public addqualitya As String = "-vcodec mpeg4 -vtag divx "
    Public EnableSameQuality As Boolean = False
    Public vBitrateCombo As String = "8192|6144|4096|2048|1024|512|256|128|64|32"
    Public vFramerateCombo As String = "30|24|15|7"
    Public vFramesizeCombo As String = "1024x768|852x480|800x600|704x576|640x480|640x350|352x288|320x240|320x200|176x144|160x120|128x96"
    ''' <summary>
    ''' Every pair here is exactly 4:3, e.g. 640x480. vFramesize169 below holds sizes near 16:9,
    ''' e.g. 1280x720; some, such as 856x480, are only close.
    ''' </summary>
    Public vFramesize43 As String = "128x96|160x120|256x192|320x240|400x300|512x384|640x480|800x600|832x624|960x720|1024x768|1152x864|1280x960|1440x1080|1600x1200|1792x1344|1856x1392|1920x1440|2048x1536"
    Public vFramesize169 As String = "480x272|640x360|856x480|960x540|1024x576|1280x720|1366x768|1600x900|1920x1080|2048x1152"
    Public vAspectratioCombo As String = "4:3|16:9"
    Public aBitrateCombo As String = "256|128|64|32"
    ''' <summary>
    ''' Both branches refill all five custom combos: 1 video bitrate, 2 frame rate, 3 frame size, 4
    ''' aspect ratio and 5 audio bitrate. Only cutter = 0 also rebuilds Form1.ComboBox3; unlike
    ''' myinitializeA, a nonzero cutter still refreshes the custom lists.
    ''' </summary>
    Public Sub myinitializeV(ByVal cutter As Integer)

        If cutter = 0 Then

            Form1.first = 1
            Form1.ComboBox3.Items.Clear()
            vcustomcut.ComboBox1.Items.Clear()
            vcustomcut.ComboBox2.Items.Clear()
            vcustomcut.ComboBox3.Items.Clear()
            vcustomcut.ComboBox4.Items.Clear()
            vcustomcut.ComboBox5.Items.Clear()
            ' As in myinitializeA, the flag shifts "Very High" from item 0 to item 1.
            If EnableSameQuality = True Then
                Form1.ComboBox3.Items.Add("Same Quality")
            End If
            Form1.ComboBox3.Items.Add("Very High")
            Form1.ComboBox3.Items.Add("High")
            Form1.ComboBox3.Items.Add("Medium")
            Form1.ComboBox3.Items.Add("Low")
            Form1.ComboBox3.Items.Add("Very Low")
            Form1.ComboBox3.Items.Add("Custom...")


            ' Each loop splits one field at "|" and fills one combo. For example, ToMPEG's "30|24"
            ' gives ComboBox2 two entries.
            For Each item As String In vBitrateCombo.Split("|")
                vcustomcut.ComboBox1.Items.Add(item)
            Next
            For Each item As String In vFramerateCombo.Split("|")
                vcustomcut.ComboBox2.Items.Add(item)
            Next
            For Each item As String In vFramesizeCombo.Split("|")
                vcustomcut.ComboBox3.Items.Add(item)
            Next
            For Each item As String In vAspectratioCombo.Split("|")
                vcustomcut.ComboBox4.Items.Add(item)
            Next
            For Each item As String In aBitrateCombo.Split("|")
                vcustomcut.ComboBox5.Items.Add(item)
            Next

        Else
            ' Form1's quality list is left unchanged in this branch, but the flag is still set.
            Form1.first = 1

            vcustomcut.ComboBox1.Items.Clear()
            vcustomcut.ComboBox2.Items.Clear()
            vcustomcut.ComboBox3.Items.Clear()
            vcustomcut.ComboBox4.Items.Clear()
            vcustomcut.ComboBox5.Items.Clear()

            For Each item As String In vBitrateCombo.Split("|")
                vcustomcut.ComboBox1.Items.Add(item)
            Next
            For Each item As String In vFramerateCombo.Split("|")
                vcustomcut.ComboBox2.Items.Add(item)
            Next
            For Each item As String In vFramesizeCombo.Split("|")
                vcustomcut.ComboBox3.Items.Add(item)
            Next
            For Each item As String In vAspectratioCombo.Split("|")
                vcustomcut.ComboBox4.Items.Add(item)
            Next
            For Each item As String In aBitrateCombo.Split("|")
                vcustomcut.ComboBox5.Items.Add(item)
            Next

        End If





    End Sub
    ''' <summary>
    ''' Frame sizes come from vFramesize43, giving 19 entries, and audio bitrate choices are limited
    ''' to 128, 64 and 32.
    ''' </summary>
    Public Sub ToMP4(Optional ByVal cutter As Integer = 0)
        ToFormat = ".mp4"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 128k"
        qHigh = "-b 1024k -s 640x480 -ab 128k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k -ar 11025"
        ' An empty string adds no extra options for this format.
        addquality = ""
        EnableSameQuality = True

        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "128|64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' Uses its own frame-size list, and every preset size (704x576, 352x288, 176x144) appears in
    ''' that list. EnableSameQuality is False, so only the five presets and Custom... are offered.
    ''' </summary>
    Public Sub To3GP(Optional ByVal cutter As Integer = 0)
        ToFormat = ".3gp"
        qVeryHigh = "-b 2048k  -r 30 -s 704x576 -ab 128k"
        qHigh = "-b 1024k -s 704x576 -ab 128k"
        qMedium = "-b 512k -s 352x288 -ab 128k"
        qLow = "-b 256k -s 352x288 -r 15 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k -ar 11025"
        ' "-acodec libfaac" selects that AAC encoder for the audio track.
        addquality = "-acodec libfaac "
        EnableSameQuality = False

        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = "1408x1152|704x576|352x288|176x144|128x96"
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "128|64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' Audio bitrate choices go up to 1024, and the Very High preset uses -ab 512k, higher than the
    ''' other video formats.
    ''' </summary>
    Public Sub ToWMV(Optional ByVal cutter As Integer = 0)
        ToFormat = ".wmv"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 512k"
        qHigh = "-b 1024k -s 640x480 -ab 256k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k -ar 11025"
        addquality = "-acodec wmav2 "
        EnableSameQuality = True
        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "1024|512|256|128|64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' "-ar 22050" is carried in addquality rather than in the presets, so it applies to every
    ''' quality level; audio bitrate choices are only 64 and 32.
    ''' </summary>
    Public Sub ToFLV(Optional ByVal cutter As Integer = 0)
        ToFormat = ".flv"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 64k"
        qHigh = "-b 1024k -s 640x480 -ab 64k"
        qMedium = "-b 512k -s 320x240 -ab 64k"
        qLow = "-b 256k -s 320x240 -r 15 -ab 64k"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k"
        addquality = "-ar 22050 "
        EnableSameQuality = False

        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' The frame-rate list is only 30 and 24, and the Low and Very Low presets carry no -r option.
    ''' </summary>
    Public Sub ToMPEG(Optional ByVal cutter As Integer = 0)
        ToFormat = ".mpg"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 128k"
        qHigh = "-b 1024k -s 640x480 -ab 128k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -ab 32k -ar 22050"
        addquality = ""
        EnableSameQuality = True

        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24"

        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "128|64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' The values match the field initializers, except that the frame-size list becomes
    ''' vFramesize43 instead of the declared 12-entry default.
    ''' </summary>
    Public Sub ToDIVX(Optional ByVal cutter As Integer = 0)
        ToFormat = ".avi"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 256k"
        qHigh = "-b 1024k -s 640x480 -ab 256k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k -ar 22050"
        addquality = "-vcodec mpeg4 -vtag divx "
        EnableSameQuality = False
        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "256|128|64|32"
        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' Same as ToMP4 except the extension and a 22050 sample rate in the Very Low preset.
    ''' </summary>
    Public Sub ToMKV(Optional ByVal cutter As Integer = 0)
        ToFormat = ".mkv"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 128k"
        qHigh = "-b 1024k -s 640x480 -ab 128k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k -ar 22050"
        addquality = ""
        EnableSameQuality = True

        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "128|64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' Same as ToMPEG in every field except the extension.
    ''' </summary>
    Public Sub ToVOB(Optional ByVal cutter As Integer = 0)
        ToFormat = ".vob"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 128k"
        qHigh = "-b 1024k -s 640x480 -ab 128k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -ab 32k -ar 22050"
        addquality = ""
        EnableSameQuality = True

        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "128|64|32"

        myinitializeV(cutter)
    End Sub
    ''' <summary>
    ''' Audio bitrate choices go up to 256, matching the -ab 256k used by the Very High and High
    ''' presets.
    ''' </summary>
    Public Sub ToMOV(Optional ByVal cutter As Integer = 0)
        ToFormat = ".mov"
        qVeryHigh = "-b 2048k  -r 30 -s 640x480 -ab 256k"
        qHigh = "-b 1024k -s 640x480 -ab 256k"
        qMedium = "-b 512k -s 320x240 -ab 128k"
        qLow = "-b 256k -s 320x240 -r 15 -ab 64k -ar 22050"
        qVeryLow = "-b 128k -s 176x144 -r 15 -ab 32k -ar 11025"
        addquality = ""
        EnableSameQuality = True


        vBitrateCombo = "8192|6144|4096|2048|1024|512|256|128|64|32"
        vFramerateCombo = "30|24|15|7"
        vFramesizeCombo = vFramesize43
        vAspectratioCombo = "4:3|16:9"
        aBitrateCombo = "256|128|64|32"

        myinitializeV(cutter)
    End Sub

End Module
