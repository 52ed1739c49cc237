''' <summary>
''' Tests that maker and device choices in Device Mode set the argument strings and lock the boxes,
''' and that outside Device Mode the device box changes nothing. They also test that a quick box
''' reaches its main box through a timer. The last test pumps the message loop so the timers can
''' tick.
''' </summary>
Public Class DeviceModeTests
    Private ReadOnly form As Hello = OpenHello()

    <Fact>
    Public Sub MakerAndDeviceApplyTheirPresetAndLockTheBoxes()
        form.ModeBox.SelectedItem = "Device Mode"
        Assert.Equal("Apple", form.MakerBox.Text)
        Assert.Equal(" -vcodec libx264", vcodec)
        Assert.Equal(" -acodec aac -strict experimental", Acodec)
        Assert.Equal(" -s 852x480", sizevar)
        form.MakerBox.SelectedItem = "Microsoft"
        form.DeviceBox.SelectedItem = "TV"
        Assert.Equal(" -vcodec wmv2", vcodec)
        Assert.Equal(" -acodec wmav2", Acodec)
        Assert.Equal(".wmv""", extention)
        Assert.Equal(".wmv", checkextetion)
        Assert.Equal(" -s 1920x1080", sizevar)
        Assert.False(form.Containerbox.Enabled)
        Assert.False(form.SizeBox.Enabled)
    End Sub

    <Fact>
    Public Sub OutsideDeviceModeTheDeviceBoxChangesNothing()
        form.DeviceBox.SelectedItem = "TV"
        Assert.Equal("", sizevar)
        Assert.Equal(" -vcodec mpeg4", vcodec)
    End Sub

    <Fact>
    Public Sub AQuickBoxChoiceReachesItsMainBoxOnceItsTimerTicks()
        form.ComboBox6.SelectedItem = "AVI (Xvid)"
        ' Waits up to five seconds, pumping messages every 20 ms, for the timer to carry the
        ' choice across.
        PumpUntil(Function() form.Profiles.Text = "AVI (Xvid)", 5)
        Assert.Equal("AVI (Xvid)", form.Profiles.Text)
        Assert.Equal(" -vcodec libxvid", vcodec)
        ' A choice in the main box itself is not undone by the next tick.
        form.Profiles.SelectedItem = "OGG"
        ' The condition never holds, so it pumps a full half second, giving the timer time to tick
        ' before the check.
        PumpUntil(Function() False, 0.5)
        Assert.Equal("OGG", form.Profiles.Text)
        Assert.Equal(" -vcodec libtheora", vcodec)
    End Sub

    Private Shared Sub PumpUntil(done As Func(Of Boolean), seconds As Double)
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Class
