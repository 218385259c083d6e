''' <summary>
''' Main window: the source file, the part to cut, the output format and its quality. Cut runs
''' ffmpeg.exe from the application folder.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set to 1 when mcvCustom / mcaCustom refill the custom dialogs' lists; the dialog shown next
    ''' selects its first entries and sets the flag back to 0.
    ''' </summary>
    Public first As Integer
    Public afirst As Integer
    ''' <summary>
    ''' The fragment that the custom dialog made on OK; Cut uses it for "Custom...".
    ''' </summary>
    Public customquality As String = ""

    <STAThread()> _
    Shared Sub Main()
        Application.Run(My.Forms.Form1)
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The first seven formats are audio (mcaCustom), the others video (mcvCustom).
    ''' </summary>
    Private Function audio() As Boolean
        Return ComboBox1.SelectedIndex < 7
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.Text
            Case "MP3" : ToMP3()
            Case "WAV" : ToWAV()
            Case "AAC" : ToAAC()
            Case "WMA" : ToWMA()
            Case "FLAC" : ToFLAC()
            Case "M4A" : ToM4A()
            Case "AC3" : ToAC3()
            Case "MP4" : ToMP4()
            Case "3GP" : To3GP()
            Case "WMV" : ToWMV()
            Case "FLV" : ToFLV()
            Case "MPEG" : ToMPEG()
            Case "DIVX" : ToDIVX()
            Case "MKV" : ToMKV()
            Case "VOB" : ToVOB()
            Case "MOV" : ToMOV()
        End Select
        customquality = ""
        ComboBox3.SelectedIndex = 0
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text <> "Custom..." Then Return
        If audio() Then
            If acustomcut.ShowDialog() = Windows.Forms.DialogResult.OK Then customquality = "-ab " & acustomcut.ComboBox5.Text & "k"
        ElseIf vcustomcut.ShowDialog() = Windows.Forms.DialogResult.OK Then
            customquality = "-b " & vcustomcut.ComboBox1.Text & "k -r " & vcustomcut.ComboBox2.Text & " -s " & vcustomcut.ComboBox3.Text & _
                " -aspect " & vcustomcut.ComboBox4.Text & " -ab " & vcustomcut.ComboBox5.Text & "k"
        End If
    End Sub

    ''' <summary>
    ''' The preset that the chosen quality names, from the chosen format's module.
    ''' </summary>
    Public Function quality() As String
        If ComboBox3.Text = "Custom..." Then Return customquality
        If audio() Then
            Return preset(mcaCustom.EnableSameQuality, mcaCustom.qVeryHigh, mcaCustom.qHigh, mcaCustom.qMedium, mcaCustom.qLow, mcaCustom.qVeryLow)
        End If
        Return preset(mcvCustom.EnableSameQuality, mcvCustom.qVeryHigh, mcvCustom.qHigh, mcvCustom.qMedium, mcvCustom.qLow, mcvCustom.qVeryLow)
    End Function

    ''' <summary>
    ''' "Same Quality", first in the list where it is enabled, adds no preset.
    ''' </summary>
    Private Function preset(ByVal samequality As Boolean, ByVal ParamArray presets() As String) As String
        Dim index As Integer = ComboBox3.SelectedIndex - If(samequality, 1, 0)
        If index < 0 Then Return ""
        Return presets(index)
    End Function

    ''' <summary>
    ''' Cuts the part from start to end into the chosen format, beside the source, and returns the
    ''' message to show.
    ''' </summary>
    Public Function cutfile() As String
        If TextBox1.Text = "" Then Return "Choose a source file first."
        Dim output As String = Path.Combine(Path.GetDirectoryName(TextBox1.Text), Path.GetFileNameWithoutExtension(TextBox1.Text) & "_cut" & _
            If(audio(), mcaCustom.ToFormat, mcvCustom.ToFormat))
        Dim args As String = "-y -i """ & TextBox1.Text & """"
        If TextBox2.Text <> "" Then args &= " -ss " & TextBox2.Text
        If TextBox3.Text <> "" Then args &= " -to " & TextBox3.Text
        args &= " " & If(audio(), mcaCustom.addqualitya, mcvCustom.addquality) & quality() & " """ & output & """"

        Dim ffmpeg As New Process
        ffmpeg.StartInfo.FileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ffmpeg.exe")
        ffmpeg.StartInfo.Arguments = args
        ffmpeg.StartInfo.UseShellExecute = False
        ffmpeg.StartInfo.CreateNoWindow = True
        ffmpeg.StartInfo.RedirectStandardError = True
        ffmpeg.Start()
        Dim errors As String = ffmpeg.StandardError.ReadToEnd()
        ffmpeg.WaitForExit()
        If ffmpeg.ExitCode = 0 Then Return "Written to " & output
        Return "ffmpeg failed:" & vbCrLf & Strings.Right(errors, 600)
    End Function

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox(cutfile())
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.ShowDialog()
    End Sub
End Class
