''' <summary>
''' The main window. Each selection handler hands on to its routine in Comboxd, which writes the
''' argument strings in processes.
''' </summary>
Public Class Hello

    ''' <summary>
    ''' Setting ModeBox raises its SelectedIndexChanged, so the mode's routine fills the argument
    ''' strings before the first profile is chosen. The tests expect the window to open in Easy Mode
    ''' with MP4 (MPEG4), giving " -vcodec mpeg4" and ".mp4".
    ''' </summary>
    Private Sub Hello_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ModeBox.SelectedItem = "Easy Mode"
        Profiles.SelectedIndex = 0
    End Sub

    Private Sub ModeBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ModeBox.SelectedIndexChanged
        ModeBoxSelectedIndexChanged(sender, e)
    End Sub

    Public Sub profiles_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Profiles.SelectedIndexChanged
        followbox(ComboBox6, Profiles)
        ProfilesBoxSelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' One handler serves both MakerBox and DeviceBox, so a change in either re-syncs both quick
    ''' boxes and reruns the same routine. The tests show it changes the strings only in Device
    ''' Mode.
    ''' </summary>
    Public Sub MakerBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MakerBox.SelectedIndexChanged, DeviceBox.SelectedIndexChanged
        followbox(ComboBox2, MakerBox)
        followbox(ComboBox3, DeviceBox)
        MakerBoxSelectedIndexChanged(sender, e)
    End Sub

    Public Sub AcontBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles AcontBox.SelectedIndexChanged
        followbox(ComboBox4, AcontBox)
        AcontBoxSelectedIndexChanged()
    End Sub

    Public Sub Containerbox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Containerbox.SelectedIndexChanged
        ContainerboxSelectedIndexChanged(sender, e)
    End Sub

    Public Sub VideoCodec_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles VideoCodec.SelectedIndexChanged
        VideoCodecSelectedIndexChanged(sender, e)
    End Sub

    Public Sub AudioCodec_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles AudioCodec.SelectedIndexChanged
        AudioCodecSelectedIndexChanged()
    End Sub

    Public Sub ExtentionBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ExtentionBox.SelectedIndexChanged
        ExtentionBoxSelectedIndexChanged()
    End Sub

    Public Sub SizeBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SizeBox.SelectedIndexChanged
        SizeBoxSelectedIndexChanged()
    End Sub

    ''' <summary>
    ''' Every size but the default passes the width and height boxes on, as typed under Custom.
    ''' </summary>
    Private Sub Size_ValueChanged(sender As System.Object, e As System.EventArgs) Handles WidthSize.ValueChanged, HeightSize.ValueChanged
        ' Under any other size, presets included, a change in either box rewrites sizevar, so 1000
        ' and 500 give " -s 1000x500". Under the default, sizevar keeps what the size routine
        ' left, which the tests show as empty.
        If SizeBox.Text <> "Default (Same as source)" Then
            sizevar = " -s " & WidthSize.Value & "x" & HeightSize.Value
        End If
    End Sub

    Public Sub Channels_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ChannelsBox.SelectedIndexChanged
        ' Only the first space-separated word of the item is kept, so an item starting "2 " gives
        ' " -ac 2". Empty text gives " -ac " with no value.
        Achannels = " -ac " & ChannelsBox.Text.Split(" "c)(0)
    End Sub

    Public Sub Framebox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Framebox.SelectedIndexChanged
        framerate = " -r " & Framebox.Text.Split(" "c)(0)
    End Sub

    Private Sub BrowseButton_Click(sender As System.Object, e As System.EventArgs) Handles BrowseButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            InputFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Joins the argument strings into one ffmpeg command line, runs ffmpeg on the input file and
    ''' says whether the output file is there. An empty output folder means the input's own.
    ''' </summary>
    Private Sub ConvertButton_Click(sender As System.Object, e As System.EventArgs) Handles ConvertButton.Click
        Dim folder As String = OutputFolder.Text
        If folder = "" Then folder = IO.Path.GetDirectoryName(InputFile.Text)
        ' The output is the folder plus the input's name without its extension, so C:\v\clip.mp4
        ' with no folder set gives C:\v\clip. The extension is added from extention and
        ' checkextetion.
        Dim output As String = IO.Path.Combine(folder, IO.Path.GetFileNameWithoutExtension(InputFile.Text))
        ' Each piece brings its own leading space, so an empty piece such as sizevar drops out
        ' cleanly. extention ends with the quote that closes the one opened before output. -y lets
        ' ffmpeg overwrite an existing file without asking.
        Dim arguments As String = "-y -i """ & InputFile.Text & """" & vcodec & sizevar & framerate &
            " -b:v " & VideoBitrate.Value & "k" & Acodec & " -b:a " & AudioBitrate.Text & "k" &
            Achannels & " -ar " & SampleBox.Text & " """ & output & extention
        ' WaitForExit blocks the window until ffmpeg ends. The exit code is not read, so the file
        ' check below alone decides the status.
        Using ffmpeg As Process = Process.Start(New ProcessStartInfo("ffmpeg", arguments) With {.UseShellExecute = False})
            ffmpeg.WaitForExit()
        End Using
        ' checkextetion is the bare extension, without the quote in extention. A missing input
        ' leaves no file, so this reports failure.
        If IO.File.Exists(output & checkextetion) Then
            StatusLabel.Text = "Done: " & output & checkextetion
        Else
            StatusLabel.Text = "Conversion failed"
        End If
    End Sub

    ''' <summary>
    ''' Each tick carries the choice in ComboBox6 to Profiles. The tests show a choice made in
    ''' Profiles itself is not undone by the next tick.
    ''' </summary>
    Private Sub Timer7_Tick(sender As System.Object, e As System.EventArgs) Handles Timer7.Tick
        carrybox(ComboBox6, Profiles)
    End Sub

    Private Sub Timer6_Tick(sender As System.Object, e As System.EventArgs) Handles Timer6.Tick
        carrybox(ComboBox2, MakerBox)
        carrybox(ComboBox3, DeviceBox)
    End Sub

    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        carrybox(ComboBox4, AcontBox)
    End Sub
End Class
