<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hello
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ModeBox = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Profiles = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MakerBox = New System.Windows.Forms.ComboBox()
        Me.ContainerLabel = New System.Windows.Forms.Label()
        Me.Containerbox = New System.Windows.Forms.ComboBox()
        Me.AcontBox = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DeviceBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VideoCodec = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AudioCodec = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ExtentionBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SizeBox = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WidthSize = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.HeightSize = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.VideoBitrate = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AudioBitrate = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SampleBox = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ChannelsBox = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Framebox = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.InputFile = New System.Windows.Forms.TextBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.OutputFolder = New System.Windows.Forms.TextBox()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.WidthSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeightSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VideoBitrate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mode"
        '
        'ModeBox
        '
        Me.ModeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeBox.FormattingEnabled = True
        Me.ModeBox.Items.AddRange(New Object() {"Easy Mode", "HD Mode", "Custom Mode", "Device Mode", "Audio Mode"})
        Me.ModeBox.Location = New System.Drawing.Point(100, 12)
        Me.ModeBox.Name = "ModeBox"
        Me.ModeBox.Size = New System.Drawing.Size(180, 21)
        Me.ModeBox.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(310, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Profile"
        '
        'Profiles
        '
        Me.Profiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Profiles.FormattingEnabled = True
        Me.Profiles.Items.AddRange(New Object() {"MP4 (MPEG4)", "AVI (Xvid)", "OGG", "ASF", "WMV", "AVI (Microsoft MPEG 4 v3)", "FLV", "MP4 (H.264)", "MKV"})
        Me.Profiles.Location = New System.Drawing.Point(400, 12)
        Me.Profiles.Name = "Profiles"
        Me.Profiles.Size = New System.Drawing.Size(180, 21)
        Me.Profiles.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(310, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Maker"
        '
        'MakerBox
        '
        Me.MakerBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MakerBox.FormattingEnabled = True
        Me.MakerBox.Items.AddRange(New Object() {"Apple", "Samsung", "Microsoft"})
        Me.MakerBox.Location = New System.Drawing.Point(400, 12)
        Me.MakerBox.Name = "MakerBox"
        Me.MakerBox.Size = New System.Drawing.Size(180, 21)
        Me.MakerBox.TabIndex = 5
        '
        'ContainerLabel
        '
        Me.ContainerLabel.AutoSize = True
        Me.ContainerLabel.Location = New System.Drawing.Point(12, 45)
        Me.ContainerLabel.Name = "ContainerLabel"
        Me.ContainerLabel.TabIndex = 6
        Me.ContainerLabel.Text = "Container"
        '
        'Containerbox
        '
        Me.Containerbox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Containerbox.FormattingEnabled = True
        Me.Containerbox.Items.AddRange(New Object() {"MP4", "MOV", "AVI", "WMV", "OGG", "MPEG", "ASF", "FLV", "MKV", "3GP"})
        Me.Containerbox.Location = New System.Drawing.Point(100, 42)
        Me.Containerbox.Name = "Containerbox"
        Me.Containerbox.Size = New System.Drawing.Size(180, 21)
        Me.Containerbox.TabIndex = 7
        '
        'AcontBox
        '
        Me.AcontBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AcontBox.FormattingEnabled = True
        Me.AcontBox.Items.AddRange(New Object() {"MP3 (MPEG)", "MP2 (MPEG)", "AAC (MP4)", "AC3 (Dolby D)", "AIFF", "Vorbis (OGG)", "WAV", "WMA", "FLAC", "MKA"})
        Me.AcontBox.Location = New System.Drawing.Point(100, 42)
        Me.AcontBox.Name = "AcontBox"
        Me.AcontBox.Size = New System.Drawing.Size(180, 21)
        Me.AcontBox.TabIndex = 8
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(310, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Device"
        '
        'DeviceBox
        '
        Me.DeviceBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DeviceBox.FormattingEnabled = True
        Me.DeviceBox.Items.AddRange(New Object() {"Phone", "Tablet", "TV"})
        Me.DeviceBox.Location = New System.Drawing.Point(400, 42)
        Me.DeviceBox.Name = "DeviceBox"
        Me.DeviceBox.Size = New System.Drawing.Size(180, 21)
        Me.DeviceBox.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Video codec"
        '
        'VideoCodec
        '
        Me.VideoCodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VideoCodec.FormattingEnabled = True
        Me.VideoCodec.Location = New System.Drawing.Point(100, 72)
        Me.VideoCodec.Name = "VideoCodec"
        Me.VideoCodec.Size = New System.Drawing.Size(180, 21)
        Me.VideoCodec.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(310, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Audio codec"
        '
        'AudioCodec
        '
        Me.AudioCodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AudioCodec.FormattingEnabled = True
        Me.AudioCodec.Location = New System.Drawing.Point(400, 72)
        Me.AudioCodec.Name = "AudioCodec"
        Me.AudioCodec.Size = New System.Drawing.Size(180, 21)
        Me.AudioCodec.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Extension"
        '
        'ExtentionBox
        '
        Me.ExtentionBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExtentionBox.FormattingEnabled = True
        Me.ExtentionBox.Location = New System.Drawing.Point(100, 102)
        Me.ExtentionBox.Name = "ExtentionBox"
        Me.ExtentionBox.Size = New System.Drawing.Size(180, 21)
        Me.ExtentionBox.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(310, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Size"
        '
        'SizeBox
        '
        Me.SizeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SizeBox.FormattingEnabled = True
        Me.SizeBox.Items.AddRange(New Object() {"Default (Same as source)", "VGA", "SVGA", "HD 480P", "HD 720P", "HD 1080P", "Custom"})
        Me.SizeBox.Location = New System.Drawing.Point(400, 102)
        Me.SizeBox.Name = "SizeBox"
        Me.SizeBox.Size = New System.Drawing.Size(180, 21)
        Me.SizeBox.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Width"
        '
        'WidthSize
        '
        Me.WidthSize.Location = New System.Drawing.Point(100, 132)
        Me.WidthSize.Name = "WidthSize"
        Me.WidthSize.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.WidthSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WidthSize.Size = New System.Drawing.Size(180, 20)
        Me.WidthSize.TabIndex = 20
        Me.WidthSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(310, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Height"
        '
        'HeightSize
        '
        Me.HeightSize.Location = New System.Drawing.Point(400, 132)
        Me.HeightSize.Name = "HeightSize"
        Me.HeightSize.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.HeightSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HeightSize.Size = New System.Drawing.Size(180, 20)
        Me.HeightSize.TabIndex = 22
        Me.HeightSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Video kbit/s"
        '
        'VideoBitrate
        '
        Me.VideoBitrate.Location = New System.Drawing.Point(100, 162)
        Me.VideoBitrate.Name = "VideoBitrate"
        Me.VideoBitrate.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.VideoBitrate.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.VideoBitrate.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.VideoBitrate.Size = New System.Drawing.Size(180, 20)
        Me.VideoBitrate.TabIndex = 24
        Me.VideoBitrate.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(310, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Audio kbit/s"
        '
        'AudioBitrate
        '
        Me.AudioBitrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AudioBitrate.FormattingEnabled = True
        Me.AudioBitrate.Items.AddRange(New Object() {"64", "128", "192", "256", "320"})
        Me.AudioBitrate.Location = New System.Drawing.Point(400, 162)
        Me.AudioBitrate.Name = "AudioBitrate"
        Me.AudioBitrate.Size = New System.Drawing.Size(180, 21)
        Me.AudioBitrate.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 195)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Sample rate"
        '
        'SampleBox
        '
        Me.SampleBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SampleBox.FormattingEnabled = True
        Me.SampleBox.Items.AddRange(New Object() {"22050", "44100", "48000"})
        Me.SampleBox.Location = New System.Drawing.Point(100, 192)
        Me.SampleBox.Name = "SampleBox"
        Me.SampleBox.Size = New System.Drawing.Size(180, 21)
        Me.SampleBox.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(310, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Channels"
        '
        'ChannelsBox
        '
        Me.ChannelsBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChannelsBox.FormattingEnabled = True
        Me.ChannelsBox.Items.AddRange(New Object() {"1 (Mono)", "2 (Stereo)"})
        Me.ChannelsBox.Location = New System.Drawing.Point(400, 192)
        Me.ChannelsBox.Name = "ChannelsBox"
        Me.ChannelsBox.Size = New System.Drawing.Size(180, 21)
        Me.ChannelsBox.TabIndex = 30
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 225)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Frame rate"
        '
        'Framebox
        '
        Me.Framebox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Framebox.FormattingEnabled = True
        Me.Framebox.Items.AddRange(New Object() {"23.976 (Film)", "25 (PAL)", "29.97 (NTSC)"})
        Me.Framebox.Location = New System.Drawing.Point(100, 222)
        Me.Framebox.Name = "Framebox"
        Me.Framebox.Size = New System.Drawing.Size(180, 21)
        Me.Framebox.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 265)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Quick"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"MP4 (MPEG4)", "AVI (Xvid)", "OGG", "ASF", "WMV", "AVI (Microsoft MPEG 4 v3)", "FLV", "MP4 (H.264)", "MKV"})
        Me.ComboBox6.Location = New System.Drawing.Point(100, 262)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox6.TabIndex = 34
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Apple", "Samsung", "Microsoft"})
        Me.ComboBox2.Location = New System.Drawing.Point(220, 262)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox2.TabIndex = 35
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Phone", "Tablet", "TV"})
        Me.ComboBox3.Location = New System.Drawing.Point(340, 262)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox3.TabIndex = 36
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(460, 262)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox4.TabIndex = 37
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(460, 262)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox5.TabIndex = 38
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 305)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Input file"
        '
        'InputFile
        '
        Me.InputFile.Location = New System.Drawing.Point(100, 302)
        Me.InputFile.Name = "InputFile"
        Me.InputFile.Size = New System.Drawing.Size(390, 20)
        Me.InputFile.TabIndex = 40
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(500, 301)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(80, 23)
        Me.BrowseButton.TabIndex = 41
        Me.BrowseButton.Text = "Browse..."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 335)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Output folder"
        '
        'OutputFolder
        '
        Me.OutputFolder.Location = New System.Drawing.Point(100, 332)
        Me.OutputFolder.Name = "OutputFolder"
        Me.OutputFolder.Size = New System.Drawing.Size(390, 20)
        Me.OutputFolder.TabIndex = 43
        '
        'ConvertButton
        '
        Me.ConvertButton.Location = New System.Drawing.Point(100, 368)
        Me.ConvertButton.Name = "ConvertButton"
        Me.ConvertButton.Size = New System.Drawing.Size(100, 23)
        Me.ConvertButton.TabIndex = 44
        Me.ConvertButton.Text = "Convert"
        Me.ConvertButton.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(210, 373)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.TabIndex = 45
        '
        'Hello
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 406)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ConvertButton)
        Me.Controls.Add(Me.OutputFolder)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.InputFile)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Framebox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ChannelsBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.SampleBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AudioBitrate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.VideoBitrate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.HeightSize)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.WidthSize)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SizeBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ExtentionBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AudioCodec)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.VideoCodec)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DeviceBox)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.AcontBox)
        Me.Controls.Add(Me.Containerbox)
        Me.Controls.Add(Me.ContainerLabel)
        Me.Controls.Add(Me.MakerBox)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Profiles)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ModeBox)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Hello"
        Me.Text = "UNI Video Converter"
        CType(Me.WidthSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeightSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VideoBitrate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ModeBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Profiles As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MakerBox As System.Windows.Forms.ComboBox
    Friend WithEvents ContainerLabel As System.Windows.Forms.Label
    Friend WithEvents Containerbox As System.Windows.Forms.ComboBox
    Friend WithEvents AcontBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DeviceBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VideoCodec As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AudioCodec As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ExtentionBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SizeBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WidthSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HeightSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents VideoBitrate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AudioBitrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SampleBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ChannelsBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Framebox As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents InputFile As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents OutputFolder As System.Windows.Forms.TextBox
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
