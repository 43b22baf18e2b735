''' <summary>Jobs 3 to 7: the open, audio stream, playback speed and audio channel menus.</summary>
Public Class MenuTests
    Inherits HostedTest

    Private ReadOnly Reported As New List(Of String)

    Public Sub New()
        AddHandler Toolstrip.OpenButtonClicked, Sub() Reported.Add("open")
        AddHandler Toolstrip.OpenDropDownClicked, Sub(name, index) Reported.Add(name & " " & index)
        AddHandler Toolstrip.AudioDropDownClicked, Sub(name, index) Reported.Add(name & " " & index)
        AddHandler Toolstrip.PlayBackSpeedChange, Sub(speed) Reported.Add("speed " & speed)
        AddHandler Toolstrip.AudioChannelChange, Sub(channel) Reported.Add("channel " & channel)
    End Sub

    ''' <summary>
    ''' Four pixels in from the right edge falls in the split button's arrow part, its rightmost
    ''' DropDownButtonWidth pixels; four from the left hits the button part.
    ''' </summary>
    Private Sub ClickOpenArrow()
        Click(Toolstrip.btnOpen, Toolstrip.btnOpen.Width - 4)
    End Sub

    <Fact>
    Public Sub OpenButtonReportsClicksAndItsArrowShowsTheMenuBelowIt()
        Click(Toolstrip.btnOpen, 4)
        ClickOpenArrow()
        Assert.True(Toolstrip.cmOpen.Visible)
        Dim button = Toolstrip.ToolStripMain.PointToScreen(Toolstrip.btnOpen.Bounds.Location)
        ' The menu's top-left must be the button's top-left on screen moved down by the button's
        ' height less one, so the two overlap by one row.
        Assert.Equal(New Point(button.X, button.Y + Toolstrip.btnOpen.Height - 1), Toolstrip.cmOpen.Location)

        Click(Toolstrip.cmOpen.Items("loadTC"))
        ' The open button reports no name; a menu item reports its name and its position in
        ' cmOpen, so loadTC is the third entry.
        Assert.Equal({"open", "loadTC 2"}, Reported)
        ClickOpenArrow()
        Toolstrip.CloseBtnOpenDropDown()
        Assert.False(Toolstrip.cmOpen.Visible)
    End Sub

    <Fact>
    Public Sub RecentVideosFollowTheTwelveFixedEntries()
        Toolstrip.AddMenuItem("a.mp4")
        Toolstrip.AddMenuItem("b.mp4")
        Toolstrip.AddMenuItem("c.mp4")
        ' Recent videos follow the twelve fixed entries at indices 0 to 11, so a, b and c sit at
        ' 12, 13 and 14, and the reported index counts from the menu's top.
        Assert.Equal(15, Toolstrip.OpenDropDownItemsCount)
        ClickOpenArrow()
        Click(Toolstrip.cmOpen.Items(13))
        Assert.Equal({"b.mp4 13"}, Reported)

        Toolstrip.RemoveMenuItem("a.mp4")
        ' The index is absolute: after a.mp4 goes, b.mp4 holds 12 and c.mp4 13, so removing 12
        ' removes b.mp4 and c.mp4 moves up to 12.
        Toolstrip.RemoveMenuItemByIndex(12)
        Assert.Equal("c.mp4", Toolstrip.cmOpen.Items(12).Text)
        Toolstrip.AddMenuItem("d.mp4")
        Toolstrip.ClearRecentVideoFiles()
        Assert.Equal(12, Toolstrip.OpenDropDownItemsCount)
        ' Clearing removes only recent videos, so ToolStripMenuItem5 is still the last fixed
        ' entry.
        Assert.Same(Toolstrip.ToolStripMenuItem5, Toolstrip.cmOpen.Items(11))
    End Sub

    <Fact>
    Public Sub RemovingARecentVideoOutsideTheListThrows()
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() Toolstrip.RemoveMenuItemByIndex(12))
    End Sub

    <Fact>
    Public Sub PickedAudioStreamIsCheckedAloneAndReported()
        ' Duplicate names are allowed, so the index in the event is what tells the two English
        ' streams apart.
        For Each stream In {"English", "German", "English"}
            Toolstrip.AddAudioChannel(stream)
        Next
        Click(Toolstrip.btnAudioStreams)
        Assert.True(Toolstrip.cmAudioStream.Visible)
        Click(Toolstrip.cmAudioStream.Items(2))
        Assert.Equal({"English 2"}, Reported)
        Assert.Equal({False, False, True}, Toolstrip.cmAudioStream.Items.Cast(Of ToolStripMenuItem).Select(Function(item) item.Checked))

        Toolstrip.RemoveAudioChannel("German")
        Assert.Equal({"English", "English"}, Toolstrip.cmAudioStream.Items.Cast(Of ToolStripItem).Select(Function(item) item.Name))
        Toolstrip.ClearAudioChannels()
        Assert.Equal(0, Toolstrip.cmAudioStream.Items.Count)
    End Sub

    <Fact>
    Public Sub PickedPlaybackSpeedSetsTheCaptionAndIsReported()
        Click(Toolstrip.btnPlaybackSpeed)
        Assert.True(Toolstrip.cmPlayback.Visible)
        Click(Toolstrip.cmPlayback.Items.Cast(Of ToolStripItem).Single(Function(item) item.Text = "150%"))
        Assert.Equal("150", Toolstrip.btnPlaybackSpeed.Text)

        Toolstrip.SetPlaybackSpeed("75")
        Assert.Equal("75", Toolstrip.btnPlaybackSpeed.Text)
        ' SetPlaybackSpeed changes only the caption; just the clicked speed is reported, without
        ' its percent sign.
        Assert.Equal({"speed 150"}, Reported)
    End Sub

    <Fact>
    Public Sub PickedAudioChannelSetsTheCaptionAndIsReported()
        Dim captions As New List(Of String)
        For Each channel In {Toolstrip.LeftChannelToolStripMenuItem, Toolstrip.RightChannelToolStripMenuItem, Toolstrip.StereoToolStripMenuItem}
            Click(Toolstrip.btnAudioChannel)
            Assert.True(Toolstrip.cmAudioChannel.Visible)
            Click(channel)
            captions.Add(Toolstrip.btnAudioChannel.Text)
        Next
        Assert.Equal({"L", "R", "LR"}, captions)
        ' Each pick closes the menu, so it is opened again on every pass; left, right and stereo
        ' report 1, 2 and 0.
        Assert.Equal({"channel 1", "channel 2", "channel 0"}, Reported)

        Toolstrip.SetAudioChannel(2)
        Toolstrip.SetAudioChannel(7)
        Assert.Equal("R", Toolstrip.btnAudioChannel.Text)
        ' SetAudioChannel(2) shows R without an event, and 7, outside 0 to 2, changes neither the
        ' caption nor the reports.
        Assert.Equal(3, Reported.Count)
    End Sub

End Class
