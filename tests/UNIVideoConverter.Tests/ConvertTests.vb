''' <summary>
''' End-to-end tests that drive the window and run the real ffmpeg and ffprobe, so both must start
''' by name. Each test gets a new window and a fresh temporary folder holding a one-second clip,
''' built by ffmpeg from its lavfi test sources, which is set as the input file. A conversion is
''' judged by the status text and by ffprobe's list of the output streams. Dispose deletes the
''' folder with everything in it.
''' </summary>
Public Class ConvertTests
    Implements IDisposable

    Private ReadOnly form As Hello = OpenHello()
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly clip As String = IO.Path.Combine(folder, "clip.mp4")

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        Run("ffmpeg", "-v error -f lavfi -i testsrc=duration=1:size=320x240:rate=25 -f lavfi -i sine=duration=1 -c:v mpeg4 -c:a aac """ & clip & """")
        form.InputFile.Text = clip
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub CustomModeConvertsToAviInTheChosenFolder()
        Dim target As String = IO.Directory.CreateDirectory(IO.Path.Combine(folder, "out")).FullName
        form.ModeBox.SelectedItem = "Custom Mode"
        form.Containerbox.SelectedItem = "AVI"
        form.SizeBox.SelectedItem = "VGA"
        form.OutputFolder.Text = target
        form.ConvertButton.PerformClick()
        Dim output As String = IO.Path.Combine(target, "clip.avi")
        Assert.Equal("Done: " & output, form.StatusLabel.Text)
        ' The 320x240 clip comes out 640x480, so the VGA preset reached ffmpeg, and the AVI
        ' container brought mp3 audio.
        Assert.Equal("mpeg4,640,480" & vbLf & "mp3", Probe(output))
    End Sub

    <Fact>
    Public Sub AudioModeConvertsToMp3BesideTheInput()
        form.ModeBox.SelectedItem = "Audio Mode"
        form.ConvertButton.PerformClick()
        ' No output folder was set, so the output lands beside the input.
        Dim output As String = IO.Path.Combine(folder, "clip.mp3")
        Assert.Equal("Done: " & output, form.StatusLabel.Text)
        Assert.Equal("mp3", Probe(output))
    End Sub

    <Fact>
    Public Sub AMissingInputFails()
        form.InputFile.Text = IO.Path.Combine(folder, "none.mp4")
        form.ConvertButton.PerformClick()
        Assert.EndsWith("failed", form.StatusLabel.Text)
        ' Easy Mode's output would be none.mp4 beside it.
        Assert.False(IO.File.Exists(IO.Path.Combine(folder, "none.mp4")))
    End Sub

    ''' <summary>Each stream's codec and, for video, its size, one line a stream.</summary>
    Private Shared Function Probe(file As String) As String
        Return Run("ffprobe", "-v error -show_entries stream=codec_name,width,height -of csv=p=0 """ & file & """").Trim()
    End Function

    Private Shared Function Run(program As String, arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool As Process = Process.Start(info)
            ' Standard output is read to the end before waiting, so a full pipe cannot leave the
            ' tool blocked.
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Assert.Equal(0, tool.ExitCode)
            Return output
        End Using
    End Function
End Class
