''' <summary>
''' Checks the argument strings that the window's boxes write, without running ffmpeg. It covers the
''' opening state, each Easy Mode profile, HD and Audio Mode, and the Custom Mode chain from
''' container to video codec, audio codec and extension. Each test reads the shared strings straight
''' after a selection, since the form's handlers run each routine as the selection changes. The
''' tests also check which boxes each mode enables or hides.
''' </summary>
Public Class HelloTests
    Private ReadOnly form As Hello = OpenHello()

    <Fact>
    Public Sub OpensInEasyModeWithTheFirstProfile()
        Assert.Equal("Easy Mode", form.ModeBox.Text)
        Assert.Equal("MP4 (MPEG4)", form.Profiles.Text)
        Assert.Equal(" -vcodec mpeg4", vcodec)
        Assert.Equal(" -acodec aac -strict experimental", Acodec)
        ' extention carries the closing quote of the output path, while checkextetion holds the
        ' bare extension.
        Assert.Equal(".mp4""", extention)
        Assert.Equal(".mp4", checkextetion)
        Assert.Equal("", sizevar)
        Assert.Equal(" -ac 2", Achannels)
        Assert.Equal(" -r 29.97", framerate)
    End Sub

    <Theory>
    <InlineData("AVI (Xvid)", " -vcodec libxvid", " -acodec libmp3lame", ".avi")>
    <InlineData("AVI (Microsoft MPEG 4 v3)", " -vcodec msmpeg4", " -acodec libmp3lame", ".avi")>
    <InlineData("MP4 (H.264)", " -vcodec libx264", "", ".mp4")>
    Public Sub EasyModeProfileSetsTheArguments(profile As String, video As String, audio As String, extension As String)
        form.Profiles.SelectedItem = profile
        Assert.Equal(video, vcodec)
        Assert.Equal(audio, Acodec)
        Assert.Equal(extension, checkextetion)
        Assert.Equal("", sizevar)
    End Sub

    <Fact>
    Public Sub HdModeForces1080PAndHighBitrates()
        form.ModeBox.SelectedItem = "HD Mode"
        Assert.Equal(" -s 1920x1080", sizevar)
        ' HD Mode also sets the bitrate boxes, not just the strings.
        Assert.Equal(10000, form.VideoBitrate.Value)
        Assert.Equal("320", form.AudioBitrate.Text)
        Assert.Equal(" -vcodec mpeg4", vcodec)
    End Sub

    <Fact>
    Public Sub EasyAndHdLockTheBoxesAndCustomUnlocksThem()
        For Each mode As String In {"HD Mode", "Easy Mode"}
            form.ModeBox.SelectedItem = mode
            Assert.False(form.Containerbox.Enabled, mode)
            Assert.False(form.VideoCodec.Enabled, mode)
            Assert.False(form.SampleBox.Enabled, mode)
        Next
        form.ModeBox.SelectedItem = "Custom Mode"
        Assert.True(form.Containerbox.Enabled)
        Assert.True(form.VideoCodec.Enabled)
        Assert.True(form.SampleBox.Enabled)
        ' The width box stays off until the size box is set to Custom.
        Assert.False(form.WidthSize.Enabled)
    End Sub

    <Fact>
    Public Sub CustomModeChainsContainerVideoCodecAudioCodecAndExtension()
        form.ModeBox.SelectedItem = "Custom Mode"
        form.Containerbox.SelectedItem = "MKV"
        ' Choosing a container also selects a default video codec, which in turn writes vcodec.
        Assert.Equal("H.264", form.VideoCodec.Text)
        Assert.Equal(" -vcodec libx264", vcodec)
        Assert.Equal(".mkv""", extention)
        form.VideoCodec.SelectedItem = "Xvid"
        Assert.Equal(" -vcodec libxvid", vcodec)
        Assert.Equal(" -acodec libmp3lame", Acodec)
        form.AudioCodec.SelectedItem = "AC3"
        Assert.Equal(" -acodec ac3", Acodec)
        ' A codec change leaves the extension box as the container set it.
        Assert.Equal(".mkv", form.ExtentionBox.Text)
    End Sub

    <Fact>
    Public Sub MpegTakesItsExtensionFromTheExtensionBox()
        form.ModeBox.SelectedItem = "Custom Mode"
        form.Containerbox.SelectedItem = "MPEG"
        ' MPEG starts at .mpeg. The extension box's choice then rewrites both extension strings,
        ' so .mpg gives ".mpg"" and ".mpg".
        Assert.Equal(".mpeg""", extention)
        Assert.Equal(" -vcodec mpeg2video", vcodec)
        form.ExtentionBox.SelectedItem = ".mpg"
        Assert.Equal(".mpg""", extention)
        Assert.Equal(".mpg", checkextetion)
    End Sub

    <Fact>
    Public Sub SizePresetAndCustomSize()
        form.ModeBox.SelectedItem = "Custom Mode"
        form.SizeBox.SelectedItem = "SVGA"
        Assert.Equal(" -s 800x600", sizevar)
        Assert.False(form.WidthSize.Enabled)
        form.SizeBox.SelectedItem = "Custom"
        Assert.True(form.WidthSize.Enabled)
        ' Switching to Custom writes the boxes' current values, 640 and 480, before anything is
        ' typed.
        Assert.Equal(" -s 640x480", sizevar)
        form.WidthSize.Value = 1000
        form.HeightSize.Value = 500
        Assert.Equal(" -s 1000x500", sizevar)
        form.SizeBox.SelectedItem = "Default (Same as source)"
        Assert.Equal("", sizevar)
    End Sub

    <Fact>
    Public Sub AudioModeWritesNoVideoAndFollowsTheFormat()
        form.ModeBox.SelectedItem = "Audio Mode"
        Assert.False(form.Containerbox.Visible)
        Assert.True(form.AcontBox.Visible)
        ' Audio Mode writes -vn, so no video stream is made. Each audio format sets codec and
        ' extension together, so AAC (MP4) gives .m4a.
        Assert.Equal(" -vn", vcodec)
        Assert.Equal(" -acodec libmp3lame", Acodec)
        Assert.Equal(".mp3""", extention)
        form.AcontBox.SelectedItem = "AAC (MP4)"
        Assert.Equal(" -vn", vcodec)
        Assert.Equal(" -acodec aac -strict experimental", Acodec)
        Assert.Equal(".m4a""", extention)
    End Sub
End Class
