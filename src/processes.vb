''' <summary>
''' Shared helpers for the Hello form's settings: they fill and clear combo boxes, keep a quick box
''' and its main box on the same index, switch the settings controls on or off as a group, and push
''' width and height values into the size fields. The public fields are module-wide state that any
''' code in the project can read or set.
''' </summary>
Module processes

    Public close As Boolean
    Public startupdate As Boolean
    Public listofextetions As New List(Of String)
    Public extention As String
    Public checkextetion As String
    Public vcodec As String
    Public Acodec As String
    Public sizevar As String
    Public Achannels As String
    Public framerate As String

    Sub addcbox(ByVal cbox As ComboBox, ByVal codec As String)
        cbox.Items.Add(codec)
    End Sub

    Sub clearcbox(ByVal cbox As ComboBox)
        cbox.Items.Clear()
    End Sub

    ''' <summary>
    ''' Carries a quick box's choice into its main box, index for index, once it is made and
    ''' differs from the main box's.
    ''' </summary>
    Sub carrybox(ByVal quick As ComboBox, ByVal main As ComboBox)
        ' An index of -1 means nothing is chosen, so it is not carried over. Only the index is
        ' copied, so both boxes must list the same entries in the same order: quick index 2 picks
        ' main entry 2.
        If quick.SelectedIndex <> -1 AndAlso quick.SelectedIndex <> main.SelectedIndex Then
            main.SelectedIndex = quick.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Sets the quick box to the main box's index where the quick box holds that entry.
    ''' </summary>
    Sub followbox(ByVal quick As ComboBox, ByVal main As ComboBox)
        ' When the main box has no choice, -1 is below any count, so the quick box is cleared too.
        ' If main is at 5 and quick holds 3 items, quick keeps its old choice.
        If main.SelectedIndex < quick.Items.Count Then
            quick.SelectedIndex = main.SelectedIndex
        End If
    End Sub

    Sub disablebox()
        With Hello
            .VideoBitrate.Enabled = False
            .VideoCodec.Enabled = False
            .AudioBitrate.Enabled = False
            .AudioCodec.Enabled = False
            .SizeBox.Enabled = False
            .Containerbox.Enabled = False
            .ExtentionBox.Enabled = False
            .WidthSize.Enabled = False
            .HeightSize.Enabled = False
            .ChannelsBox.Enabled = False
            .Framebox.Enabled = False
            .SampleBox.Enabled = False
        End With

    End Sub
    Sub enablebox()
        With Hello
            .VideoBitrate.Enabled = True
            .VideoCodec.Enabled = True
            .AudioBitrate.Enabled = True
            .AudioCodec.Enabled = True
            .SizeBox.Enabled = True
            .Containerbox.Enabled = True
            .ExtentionBox.Enabled = True
            .ChannelsBox.Enabled = True
            .Framebox.Enabled = True
            .SampleBox.Enabled = True
            ' Width and height come on only for the Custom size. Any other text leaves them as
            ' they were, so they stay off after disablebox.
            If .SizeBox.Text = "Custom" Then
                .WidthSize.Enabled = True
                .HeightSize.Enabled = True
            End If
        End With

    End Sub
    Sub applyboxes(ByVal sender As Object, ByVal e As System.EventArgs)
        With Hello
            ' The handlers run in this order, extension before container, size, channels and frame
            ' rate, and each gets this call's sender and e unchanged.
            .ExtentionBox_SelectedIndexChanged(sender, e)
            .Containerbox_SelectedIndexChanged(sender, e)
            .SizeBox_SelectedIndexChanged(sender, e)
            .Channels_SelectedIndexChanged(sender, e)
            .Framebox_SelectedIndexChanged(sender, e)

        End With
    End Sub
    Sub sizechange(ByVal width As Integer, ByVal height As Integer)

        With Hello
            .WidthSize.Value = width
            .HeightSize.Value = height
        End With
    End Sub
End Module
