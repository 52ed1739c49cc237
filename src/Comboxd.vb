''' <summary>
''' Translates the conversion form's combo box choices into encoder command-line fragments in ffmpeg
''' option syntax, kept in variables declared outside this module (Acodec, vcodec, extention,
''' checkextetion, sizevar). Choices cascade in a fixed order. A mode decides which boxes show, and
''' a profile or maker picks a container. The container handler fills the video codec list and calls
''' the form's VideoCodec_SelectedIndexChanged, and the video codec handler fills the audio codec
''' list and calls AudioCodec_SelectedIndexChanged, so each list is rebuilt after the one it depends
''' on. Audio Mode swaps the container step for AcontBox, and every lookup matches exact display
''' strings with no Case Else, so an unlisted name changes nothing.
''' </summary>
Module Comboxd
    ''' <summary>
    ''' Maps the AudioCodec display name to Acodec. Each fragment starts with a space so it can be
    ''' appended straight onto the rest of the command. Convert.ToString turns a missing selection
    ''' into an empty string, and that or any unlisted name matches no Case, so Acodec keeps its
    ''' previous value.
    ''' </summary>
    Public Sub AudioCodecSelectedIndexChanged()
        Select Case Convert.ToString(Hello.AudioCodec.SelectedItem)
            Case "AAC"
                ' The AAC fragment is the only one here that carries a second option, -strict
                ' experimental, next to the codec name.
                Acodec = " -acodec aac -strict experimental"
            Case "MP3"
                Acodec = " -acodec libmp3lame"
            Case "AC3"
                Acodec = " -acodec ac3"
            Case "WM Audio 1"
                Acodec = " -acodec wmav1"
            Case "WM Audio 2"
                Acodec = " -acodec wmav2"
            Case "FLAC"
                Acodec = " -acodec flac"
            Case "MP2"
                Acodec = " -acodec mp2"
            Case "16-bit PCM LE"
                Acodec = " -acodec pcm_s16le"
            Case "24-bit PCM BE"
                Acodec = " -acodec pcm_s24be"
            Case "Vorbis"
                Acodec = " -acodec libvorbis"
        End Select
    End Sub

    ''' <summary>
    ''' Handles only the extensions that a list can offer as alternatives: .mpeg and .mpg for MPEG,
    ''' and .mp4, .aac and .m4a for AAC audio. For example, .mpg gives extention = .mpg followed by
    ''' a double quote and checkextetion = .mpg. Any other selection, such as .mov, matches nothing,
    ''' so both keep the values the container or audio-format handler already set.
    ''' </summary>
    Public Sub ExtentionBoxSelectedIndexChanged()
        Select Case Convert.ToString(Hello.ExtentionBox.SelectedItem)
            Case ".mpeg"
                ' The """" literal is a one-character string holding a double quote, so extention
                ' always ends in a quote while checkextetion holds the bare extension.
                extention = ".mpeg" &"""" 
                checkextetion = ".mpeg"
            Case ".mpg"
                extention = ".mpg" &""""
                checkextetion = ".mpg"
            Case ".aac"
                extention = ".aac" &""""
                checkextetion = ".aac"
            Case ".mp4"
                extention = ".mp4" &""""
                checkextetion = ".mp4"
            Case ".m4a"
                extention = ".m4a" &""""
                checkextetion = ".m4a"
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds ExtentionBox and VideoCodec for the chosen container, sets extention and
    ''' checkextetion, then runs the video codec step so the audio list follows. ExtentionBox goes
    ''' through clearcbox before the Select, so an unlisted container leaves it that way while
    ''' VideoCodec keeps its old items.
    ''' </summary>
    Public Sub ContainerboxSelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        With Hello
            clearcbox(.ExtentionBox)
            Select Case Convert.ToString(.Containerbox.SelectedItem)
                Case "MP4"
                    extention = ".mp4" &""""
                    checkextetion = ".mp4"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "MPEG 4 (Part 2)")
                    addcbox(.VideoCodec, "H.264")
                    .VideoCodec.SelectedItem = "MPEG 4 (Part 2)"
                    ' checkextetion was assigned just above, so the extension offered and selected
                    ' here is the same one stored in the shared variables.
                    addcbox(.ExtentionBox, checkextetion)
                    .ExtentionBox.SelectedItem = checkextetion
                Case "MOV"
                    extention = ".mov" & """"
                    checkextetion = ".mov"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "Xvid")
                    addcbox(.VideoCodec, "MJPEG")
                    addcbox(.VideoCodec, "H.264")
                    .VideoCodec.SelectedItem = "Xvid"
                    addcbox(.ExtentionBox, checkextetion)
                    .ExtentionBox.SelectedItem = checkextetion
                Case "AVI"
                    extention = ".avi" &""""
                    checkextetion = ".avi"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "Xvid")
                    addcbox(.VideoCodec, "MJPEG")
                    addcbox(.VideoCodec, "Microsoft MPEG 4 v3")
                    addcbox(.VideoCodec, "Microsoft MPEG 4 v2")
                    addcbox(.VideoCodec, "H.264")
                    .VideoCodec.SelectedItem = "Xvid"
                    addcbox(.ExtentionBox, checkextetion)
                    .ExtentionBox.SelectedItem = checkextetion
                Case "WMV"
                    extention = ".wmv" &""""
                    checkextetion = ".wmv"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "WM Video 7")
                    addcbox(.VideoCodec, "WM Video 8")
                    ' WMV lists WM Video 7 first but selects WM Video 8, which
                    ' VideoCodecSelectedIndexChanged maps to -vcodec wmv2.
                    .VideoCodec.SelectedItem = "WM Video 8"
                    addcbox(.ExtentionBox, checkextetion)
                    .ExtentionBox.SelectedItem = checkextetion
                Case "OGG"
                    extention = ".ogg" &""""
                    checkextetion = ".ogg"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "Theora")
                    .VideoCodec.SelectedItem = "Theora"
                    addcbox(.ExtentionBox, checkextetion)
                    .ExtentionBox.SelectedItem = checkextetion
                ' MPEG is the only container offering two extensions and the only one that assigns
                ' neither extention nor checkextetion here. The .mpeg and .mpg cases of
                ' ExtentionBoxSelectedIndexChanged are the ones that set them.
                Case "MPEG"
                    addcbox(.ExtentionBox, ".mpeg")
                    addcbox(.ExtentionBox, ".mpg")
                    .ExtentionBox.SelectedItem = ".mpeg"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "MPEG 1")
                    addcbox(.VideoCodec, "MPEG 2")
                    ' MPEG 2 is the default over MPEG 1. The video codec step then offers MP3 and
                    ' MP2 and selects MP3.
                    .VideoCodec.SelectedItem = "MPEG 2"
                Case "ASF"
                    extention = ".asf" & """"
                    checkextetion = ".asf"
                    addcbox(.ExtentionBox, ".asf")
                    .ExtentionBox.SelectedItem = ".asf"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "WM Video 7")
                    addcbox(.VideoCodec, "WM Video 8")
                    .VideoCodec.SelectedItem = "WM Video 8"
                Case "FLV"
                    extention = ".flv" &""""
                    checkextetion = ".flv"
                    addcbox(.ExtentionBox, ".flv")
                    .ExtentionBox.SelectedItem = ".flv"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "Flash Video")
                    .VideoCodec.SelectedItem = "Flash Video"
                Case "MKV"
                    extention = ".mkv" &""""
                    checkextetion = ".mkv"
                    addcbox(.ExtentionBox, ".mkv")
                    .ExtentionBox.SelectedItem = ".mkv"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "H.264")
                    addcbox(.VideoCodec, "Xvid")
                    .VideoCodec.SelectedItem = "H.264"
                Case "3GP"
                    extention = ".3gp" &""""
                    checkextetion = ".3gp"
                    addcbox(.ExtentionBox, ".3gp")
                    .ExtentionBox.SelectedItem = ".3gp"
                    clearcbox(.VideoCodec)
                    addcbox(.VideoCodec, "H.263")
                    addcbox(.VideoCodec, "MPEG 4 (Part 2)")
                    .VideoCodec.SelectedItem = "H.263"
            End Select
            ' Calls the form's VideoCodec handler after every container change, including an
            ' unlisted one, so the video and audio choices are recomputed from what VideoCodec now
            ' shows.
            .VideoCodec_SelectedIndexChanged(sender, e)
        End With
    End Sub

    ''' <summary>
    ''' Maps the video codec name to vcodec and rebuilds AudioCodec with the audio codecs offered
    ''' for that codec, selecting a default, then calls the form's AudioCodec_SelectedIndexChanged.
    ''' An unlisted codec leaves vcodec and the audio list as they were, but the audio step still
    ''' runs.
    ''' </summary>
    Public Sub VideoCodecSelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        With Hello
            Select Case Convert.ToString(.VideoCodec.SelectedItem)
                ' For example, container MP4 selects MPEG 4 (Part 2). That gives vcodec " -vcodec
                ' mpeg4" with AAC selected among AAC, MP3 and AC3, and
                ' AudioCodecSelectedIndexChanged maps AAC to " -acodec aac -strict experimental".
                Case "MPEG 4 (Part 2)"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "AAC")
                    addcbox(.AudioCodec, "MP3")
                    addcbox(.AudioCodec, "AC3")
                    .AudioCodec.SelectedItem = "AAC"
                    vcodec = " -vcodec mpeg4"
                Case "H.264"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "AAC")
                    addcbox(.AudioCodec, "MP3")
                    addcbox(.AudioCodec, "AC3")
                    addcbox(.AudioCodec, "MP2")
                    .AudioCodec.SelectedItem = "AAC"
                    vcodec = " -vcodec libx264"
                Case "H.263"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "AAC")
                    .AudioCodec.SelectedItem = "AAC"
                    vcodec = " -vcodec h263"
                Case "Xvid"
                    ' Here the default is selected before the last two items are added, so the
                    ' list ends as MP3, AC3, AAC with MP3 the item selected at that point.
                    vcodec = " -vcodec libxvid"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    .AudioCodec.SelectedItem = "MP3"
                    addcbox(.AudioCodec, "AC3")
                    addcbox(.AudioCodec, "AAC")
                Case "WM Video 7"
                    vcodec = " -vcodec wmv1"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "WM Audio 1")
                    addcbox(.AudioCodec, "WM Audio 2")
                    .AudioCodec.SelectedItem = "WM Audio 2"
                Case "WM Video 8"
                    vcodec = " -vcodec wmv2"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "WM Audio 1")
                    addcbox(.AudioCodec, "WM Audio 2")
                    .AudioCodec.SelectedItem = "WM Audio 2"
                ' Theora, H.263 and MJPEG each offer a single audio codec (FLAC, AAC and 16-bit
                ' PCM LE), so for them the audio choice is fixed by the video codec.
                Case "Theora"
                    vcodec = " -vcodec libtheora"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "FLAC")
                    .AudioCodec.SelectedItem = "FLAC"
                Case "MPEG 1"
                    vcodec = " -vcodec mpeg1video"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    .AudioCodec.SelectedItem = "MP3"
                Case "MPEG 2"
                    vcodec = " -vcodec mpeg2video"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    addcbox(.AudioCodec, "MP2")
                    .AudioCodec.SelectedItem = "MP3"
                Case "Microsoft MPEG 4 v3"
                    vcodec = " -vcodec msmpeg4"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    addcbox(.AudioCodec, "AC3")
                    .AudioCodec.SelectedItem = "MP3"
                Case "Microsoft MPEG 4 v2"
                    vcodec = " -vcodec msmpeg4v2"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    addcbox(.AudioCodec, "AC3")
                    .AudioCodec.SelectedItem = "MP3"
                Case "MJPEG"
                    vcodec = " -vcodec mjpeg"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "16-bit PCM LE")
                    .AudioCodec.SelectedItem = "16-bit PCM LE"
                Case "Flash Video"
                    vcodec = " -vcodec flv"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    addcbox(.AudioCodec, "AAC")
                    .AudioCodec.SelectedItem = "MP3"
            End Select
            ' Runs for every codec, including unlisted ones, so Acodec is recomputed from whatever
            ' AudioCodec now holds.
            .AudioCodec_SelectedIndexChanged(sender, e)
        End With
    End Sub

    ''' <summary>
    ''' Both WidthSize and HeightSize are disabled first, so only Custom leaves them editable.
    ''' Preset sizes pass width and height to sizechange. Default instead empties sizevar and sets
    ''' both fields to 1, and Custom seeds 640 by 480 without assigning sizevar here.
    ''' </summary>
    Public Sub SizeBoxSelectedIndexChanged()
        With Hello
            .WidthSize.Enabled = False
            .HeightSize.Enabled = False
            ' SelectedItem.ToString needs a selection, unlike the Convert.ToString lookups
            ' elsewhere in the module, which turn a missing selection into an empty string.
            Select Case .SizeBox.SelectedItem.ToString
                Case "Default (Same as source)"
                    ' sizevar is emptied rather than given a size; the 1 values only fill the
                    ' disabled WidthSize and HeightSize.
                    sizevar = ""
                    .WidthSize.Value = 1
                    .HeightSize.Value = 1
                Case "VGA"
                    sizechange(640, 480)
                Case "SVGA"
                    sizechange(800, 600)
                Case "HD 480P"
                    sizechange(852, 480)
                Case "HD 720P"
                    sizechange(1280, 720)
                Case "HD 1080P"
                    sizechange(1920, 1080)
                Case "Custom"
                    .WidthSize.Enabled = True
                    .HeightSize.Enabled = True
                    ' The starting custom size is the same as the VGA preset.
                    .WidthSize.Value = 640
                    .HeightSize.Value = 480
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Switches between the five modes handled here by showing or hiding controls, then runs what
    ''' sets that mode's values. That is the profile handler for Easy and HD, applyboxes for Custom,
    ''' the maker handler for Device, and AcontBox for Audio. ExtentionBox goes through clearcbox in
    ''' every case, so the step that runs next supplies its extensions. Timer7, Timer6 and Timer5
    ''' are enabled for Easy/HD, Device and Audio respectively, while Custom Mode leaves the timers
    ''' as the previous mode set them.
    ''' </summary>
    Public Sub ModeBoxSelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        With Hello
            Select Case .ModeBox.SelectedItem.ToString
                Case "Easy Mode"
                    clearcbox(.ExtentionBox)
                    .Profiles.Visible = True
                    .Label15.Visible = True
                    .MakerBox.Visible = False
                    .Label24.Visible = False
                    .Label23.Visible = False
                    .Containerbox.Visible = True
                    .AcontBox.Visible = False
                    ' ModeBox already holds the new mode when the profile handler runs, and the
                    ' profile defaults branch on it.
                    .profiles_SelectedIndexChanged(sender, e)
                    .ContainerLabel.Text = "Container"
                    .ComboBox6.SelectedIndex = 0
                    .Timer5.Enabled = False
                    .Timer6.Enabled = False
                    .Timer7.Enabled = True
                    .ComboBox6.Visible = True
                    .ComboBox3.Enabled = False
                    .ComboBox2.Enabled = False
                    .ComboBox5.Visible = True
                    .ComboBox4.Visible = False
                ' The steps in this case are the same as Easy Mode's;
                ' ProfilesBoxSelectedIndexChanged is where the two modes get different size,
                ' bitrate and audio defaults, through its ModeBox check.
                Case "HD Mode"
                    clearcbox(.ExtentionBox)
                    .Profiles.Visible = True
                    .Label15.Visible = True
                    .MakerBox.Visible = False
                    .Label24.Visible = False
                    .Containerbox.Visible = True
                    .AcontBox.Visible = False
                    .Label23.Visible = False
                    .profiles_SelectedIndexChanged(sender, e)
                    .ContainerLabel.Text = "Container"
                    .ComboBox6.SelectedIndex = 0
                    .Timer5.Enabled = False
                    .Timer6.Enabled = False
                    .Timer7.Enabled = True
                    .ComboBox6.Visible = True
                    .ComboBox3.Enabled = False
                    .ComboBox2.Enabled = False
                    .ComboBox5.Visible = True
                    .ComboBox4.Visible = False
                Case "Custom Mode"
                    clearcbox(.ExtentionBox)
                    .Profiles.Visible = False
                    .Label15.Visible = False
                    .MakerBox.Visible = False
                    .Label24.Visible = False
                    .Containerbox.Visible = True
                    .AcontBox.Visible = False
                    ' Custom Mode applies no profile or maker defaults; it calls enablebox and
                    ' then applyboxes with the selections as they stand.
                    enablebox()
                    applyboxes(sender, e)
                    .ContainerLabel.Text = "Container"
                Case "Device Mode"
                    clearcbox(.ExtentionBox)
                    .Profiles.Visible = False
                    .Label15.Visible = False
                    .MakerBox.Visible = True
                    .Label24.Visible = True
                    .Label23.Visible = True
                    .Containerbox.Visible = True
                    .AcontBox.Visible = False
                    .MakerBox.Enabled = True
                    ' Both boxes return to their first entries before the maker handler runs. That
                    ' handler exits unless ModeBox reads Device Mode, which holds here because
                    ' this case was chosen from it.
                    .MakerBox.SelectedIndex = 0
                    .DeviceBox.SelectedIndex = 0
                    .MakerBox_SelectedIndexChanged(sender, e)
                    .ContainerLabel.Text = "Container"
                    ' ComboBox4 holds a format list only in Audio Mode, so it is emptied here and
                    ' refilled in that case.
                    .ComboBox4.Items.Clear()
                    .ComboBox2.Enabled = True
                    .ComboBox2.SelectedIndex = 0
                    .ComboBox3.Enabled = True
                    .Timer5.Enabled = False
                    .Timer6.Enabled = True
                    .ComboBox4.Enabled = False
                    .ComboBox5.Visible = True
                    .ComboBox6.Visible = False
                Case "Audio Mode"
                    clearcbox(.ExtentionBox)
                    .Profiles.Visible = False
                    .Label15.Visible = False
                    .MakerBox.Visible = False
                    .Label24.Visible = False
                    ' The container box is hidden and AcontBox shown in its place; ContainerLabel
                    ' becomes Format to match.
                    .Containerbox.Visible = False
                    enablebox()
                    .AcontBox.Visible = True
                    ' AcontBox is set to MP3 (MPEG) before applyboxes, and then the form's
                    ' AcontBox handler is called directly, so the audio codec, extension and
                    ' vcodec follow that format.
                    .AcontBox.SelectedItem = "MP3 (MPEG)"
                    applyboxes(sender, e)
                    .AcontBox_SelectedIndexChanged(sender, e)
                    .ContainerLabel.Text = "Format"
                    ' ComboBox4 receives ten formats and starts at the first, MP3.
                    .ComboBox4.Items.Clear()
                    .ComboBox4.Items.Add("MP3")
                    .ComboBox4.Items.Add("MP2")
                    .ComboBox4.Items.Add("M4A")
                    .ComboBox4.Items.Add("AC3")
                    .ComboBox4.Items.Add("AIFF")
                    .ComboBox4.Items.Add("OGG")
                    .ComboBox4.Items.Add("WAV")
                    .ComboBox4.Items.Add("WMA")
                    .ComboBox4.Items.Add("FLAC")
                    .ComboBox4.Items.Add("MKA")
                    .ComboBox4.SelectedIndex = 0
                    .ComboBox3.Enabled = False
                    .ComboBox2.Enabled = False
                    .Timer5.Enabled = True
                    .Timer6.Enabled = False
                    .ComboBox5.Visible = False
                    .ComboBox4.Visible = True
                    .ComboBox4.Enabled = True
                    .ComboBox6.Visible = False
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Turns a profile name into a container, applies Easy or HD defaults when one of those modes
    ''' is active, then overrides the container's codec for two profiles. Nine profile names map
    ''' onto seven containers: both AVI profiles pick AVI and both MP4 profiles pick MP4, so the
    ''' codec step is what tells them apart.
    ''' </summary>
    Public Sub ProfilesBoxSelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        With Hello
            Select Case Convert.ToString(.Profiles.SelectedItem)
                Case "MP4 (MPEG4)"
                    ' MP4's default codec in ContainerboxSelectedIndexChanged is MPEG 4 (Part 2),
                    ' so this profile needs no codec override below, unlike MP4 (H.264).
                    .Containerbox.SelectedItem = "MP4"
                Case "AVI (Xvid)"
                    ' AVI's default codec is Xvid, which already matches this profile, so only AVI
                    ' (Microsoft MPEG 4 v3) needs the override below.
                    .Containerbox.SelectedItem = "AVI"
                Case "OGG"
                    .Containerbox.SelectedItem = "OGG"
                Case "ASF"
                    .Containerbox.SelectedItem = "ASF"
                Case "WMV"
                    .Containerbox.SelectedItem = "WMV"
                Case "AVI (Microsoft MPEG 4 v3)"
                    .Containerbox.SelectedItem = "AVI"
                Case "FLV"
                    .Containerbox.SelectedItem = "FLV"
                Case "MP4 (H.264)"
                    .Containerbox.SelectedItem = "MP4"
                Case "MKV"
                    .Containerbox.SelectedItem = "MKV"
            End Select
            ' Defaults are applied only in Easy and HD Mode; in any other mode only the container
            ' and codec steps run. ModeBox must have a selection, since SelectedItem.ToString is
            ' used.
            If .ModeBox.SelectedItem.ToString = "Easy Mode" Then
                ' Easy keeps the source size with video bitrate 1000 and audio bitrate 256; HD
                ' forces 1080P with 10000 and 320. Frame rate, channels and sample rate are the
                ' same in both.
                .SizeBox.SelectedItem = "Default (Same as source)"
                .Framebox.SelectedItem = "29.97 (NTSC)"
                .ChannelsBox.SelectedItem = "2 (Stereo)"
                .VideoBitrate.Value = 1000
                .AudioBitrate.SelectedItem = "256"
                .SampleBox.SelectedItem = "44100"
                ' applyboxes runs after the default selections and before disablebox, and the
                ' profile's codec override below comes after both.
                applyboxes(sender, e)
                disablebox()
            ElseIf .ModeBox.SelectedItem.ToString = "HD Mode" Then

                .SizeBox.SelectedItem = "HD 1080P"
                .Framebox.SelectedItem = "29.97 (NTSC)"
                .ChannelsBox.SelectedItem = "2 (Stereo)"
                .VideoBitrate.Value = 10000
                .AudioBitrate.SelectedItem = "320"
                .SampleBox.SelectedItem = "44100"
                applyboxes(sender, e)
                disablebox()
            End If
            ' This second pass comes after the container's own default codec and the mode
            ' defaults, so the profile's codec is the last one set.
            Select Case Convert.ToString(.Profiles.SelectedItem)
                Case "AVI (Microsoft MPEG 4 v3)"
                    ' Traced: vcodec becomes " -vcodec msmpeg4", and AudioCodec offers MP3 and AC3
                    ' with MP3 selected.
                    .VideoCodec.SelectedItem = "Microsoft MPEG 4 v3"
                    ' Called directly after setting SelectedItem so vcodec and the audio list
                    ' follow the override.
                    .VideoCodec_SelectedIndexChanged(sender, e)
                Case "MP4 (H.264)"
                    .VideoCodec.SelectedItem = "H.264"
                    .VideoCodec_SelectedIndexChanged(sender, e)
                    ' Acodec is cleared after VideoCodec_SelectedIndexChanged has run, so whatever
                    ' audio argument that chain set is dropped for this profile, and no -acodec
                    ' argument remains.
                    Acodec = ""
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Device Mode's counterpart of ProfilesBoxSelectedIndexChanged, for MakerBox and DeviceBox:
    ''' the maker picks the container and video codec, the device the size. Like the profile
    ''' defaults, it acts only in its own mode.
    ''' </summary>
    Public Sub MakerBoxSelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        With Hello
            ' Convert.ToString makes a missing mode compare as an empty string, which also exits.
            If Convert.ToString(.ModeBox.SelectedItem) <> "Device Mode" Then Exit Sub
            ' codec starts empty. A maker with no Case leaves Containerbox as it was, and an empty
            ' string is what gets assigned to VideoCodec.SelectedItem.
            Dim codec As String = ""
            Select Case Convert.ToString(.MakerBox.SelectedItem)
                Case "Apple"
                    .Containerbox.SelectedItem = "MP4"
                    codec = "H.264"
                Case "Samsung"
                    .Containerbox.SelectedItem = "MP4"
                    codec = "MPEG 4 (Part 2)"
                Case "Microsoft"
                    ' WMV's own default is already WM Video 8, so for this maker the codec
                    ' assignment below repeats the container's choice.
                    .Containerbox.SelectedItem = "WMV"
                    codec = "WM Video 8"
            End Select
            ' The device choice is independent of the maker. Phone, Tablet and TV select HD 480P,
            ' HD 720P and HD 1080P, which in SizeBoxSelectedIndexChanged pass 852 by 480, 1280 by
            ' 720 and 1920 by 1080 to sizechange.
            Select Case Convert.ToString(.DeviceBox.SelectedItem)
                Case "Phone"
                    .SizeBox.SelectedItem = "HD 480P"
                Case "Tablet"
                    .SizeBox.SelectedItem = "HD 720P"
                Case "TV"
                    .SizeBox.SelectedItem = "HD 1080P"
            End Select
            ' The container handler picks its own default codec, so the maker's codec comes last,
            ' as the profile codecs do.
            applyboxes(sender, e)
            .VideoCodec.SelectedItem = codec
            disablebox()
        End With
    End Sub

    ''' <summary>
    ''' Audio Mode's replacement for the container step. Each format fills AudioCodec and
    ''' ExtentionBox with its allowed values, selects a default in both, and sets extention and
    ''' checkextetion to match. vcodec gets the no-video option instead of a video codec.
    ''' </summary>
    Public Sub AcontBoxSelectedIndexChanged()
        With Hello
            Select Case Convert.ToString(.AcontBox.SelectedItem)
                Case "MP3 (MPEG)"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP3")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".mp3")
                    .ExtentionBox.SelectedItem = ".mp3"
                    .AudioCodec.SelectedItem = "MP3"
                    extention = ".mp3" &""""
                    checkextetion = ".mp3"
                Case "MP2 (MPEG)"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "MP2")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".mp2")
                    .ExtentionBox.SelectedItem = ".mp2"
                    .AudioCodec.SelectedItem = "MP2"
                    extention = ".mp2" &""""
                    checkextetion = ".mp2"
                ' AAC (MP4) is the only format offering several extensions, with .m4a as the
                ' default. The .mp4, .aac and .m4a choices all have cases in
                ' ExtentionBoxSelectedIndexChanged.
                Case "AAC (MP4)"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "AAC")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".mp4")
                    addcbox(.ExtentionBox, ".aac")
                    addcbox(.ExtentionBox, ".m4a")
                    .ExtentionBox.SelectedItem = ".m4a"
                    .AudioCodec.SelectedItem = "AAC"
                    extention = ".m4a" & """"
                    checkextetion = ".m4a"
                Case "AC3 (Dolby D)"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "AC3")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".ac3")
                    .ExtentionBox.SelectedItem = ".ac3"
                    .AudioCodec.SelectedItem = "AC3"
                    extention = ".ac3" &""""
                    checkextetion = ".ac3"
                Case "Vorbis (OGG)"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "Vorbis")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".ogg")
                    .ExtentionBox.SelectedItem = ".ogg"
                    .AudioCodec.SelectedItem = "Vorbis"
                    extention = ".ogg" &""""
                    checkextetion = ".ogg"
                ' AIFF uses 24-bit big-endian PCM and WAV uses 16-bit little-endian PCM, matching
                ' pcm_s24be and pcm_s16le in AudioCodecSelectedIndexChanged.
                Case "AIFF"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "24-bit PCM BE")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".aiff")
                    .ExtentionBox.SelectedItem = ".aiff"
                    .AudioCodec.SelectedItem = "24-bit PCM BE"
                    extention = ".aiff" &""""
                    checkextetion = ".aiff"
                Case "WAV"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "16-bit PCM LE")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".wav")
                    .ExtentionBox.SelectedItem = ".wav"
                    .AudioCodec.SelectedItem = "16-bit PCM LE"
                    extention = ".wav" &""""
                    checkextetion = ".wav"
                Case "WMA"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "WM Audio 1")
                    addcbox(.AudioCodec, "WM Audio 2")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".wma")
                    .ExtentionBox.SelectedItem = ".wma"
                    ' WMA offers both Windows Media audio codecs and defaults to the second, which
                    ' maps to wmav2.
                    .AudioCodec.SelectedItem = "WM Audio 2"
                    extention = ".wma" &""""
                    checkextetion = ".wma"
                Case "FLAC"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "FLAC")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".flac")
                    .ExtentionBox.SelectedItem = ".flac"
                    .AudioCodec.SelectedItem = "FLAC"
                    extention = ".flac" &""""
                    checkextetion = ".flac"
                ' MKA stores AAC audio under the .mka extension.
                Case "MKA"
                    clearcbox(.AudioCodec)
                    addcbox(.AudioCodec, "AAC")
                    clearcbox(.ExtentionBox)
                    addcbox(.ExtentionBox, ".mka")
                    .ExtentionBox.SelectedItem = ".mka"
                    .AudioCodec.SelectedItem = "AAC"
                    extention = ".mka" &""""
                    checkextetion = ".mka"
            End Select
            ' Assigned after the Select, so it also replaces any video codec left from an earlier
            ' mode, even for an unlisted format.
            vcodec = " -vn"
        End With
    End Sub
End Module
