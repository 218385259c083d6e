''' <summary>
''' What the tests share: the program's own default instances, and ffmpeg to make and measure files.
''' The modules' presets are program-wide, so the tests run one at a time.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Module Program
    Function MainWindow() As Form1
        Dim main As Form1 = MP3_Splitter.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' A 10 s tone, with a 320x240 picture unless the name ends in .mp3.
    ''' </summary>
    Function MakeSource(ByVal name As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim source As String = Path.Combine(folder, name)
        Dim video As String = If(name.EndsWith(".mp3"), "", " -f lavfi -i testsrc=duration=10:size=320x240:rate=25 -shortest")
        Run("ffmpeg", "-v error -f lavfi -i sine=frequency=440:duration=10" & video & " """ & source & """")
        Return source
    End Function

    Function Probe(ByVal file As String, ByVal entries As String) As String
        Return Run("ffprobe", "-v error -show_entries " & entries & " -of csv=p=0 """ & file & """").Trim()
    End Function

    Private Function Run(ByVal program As String, ByVal args As String) As String
        Dim tool As New Process
        tool.StartInfo = New ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        tool.Start()
        Dim output As String = tool.StandardOutput.ReadToEnd()
        tool.WaitForExit()
        Return output
    End Function

    ''' <summary>
    ''' Answers the dialog that the next step opens, once it is up. Should another dialog be up
    ''' instead, it is closed, so that the test fails instead of hanging.
    ''' </summary>
    Sub Answer(ByVal dialog As Form, ByVal reply As Action)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   If dialog.Visible Then
                                       reply()
                                   Else
                                       For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                                           open.Close()
                                       Next
                                   End If
                               End Sub
        timer.Start()
    End Sub
End Module
