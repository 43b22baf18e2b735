''' <summary>Jobs 1, 2, 8 and 10: the toolbar as created, its buttons, their states and icon sets.</summary>
Public Class ToolbarTests
    Inherits HostedTest

    ''' <summary>
    ''' Items that must raise ButtonClicked with their own name; btnOpaque also toggles its checked
    ''' state on each click.
    ''' </summary>
    Private Shared ReadOnly ReportingButtons As String() = {"play", "pause", "rewind", "frameback", "frameforward", "forward",
                                                            "lastshotcut", "nextshotcut", "incue", "outcue", "offset", "btnOpaque"}

    <Fact>
    Public Sub CreatedToolbarShowsEveryButtonWithItsImageAndTheDarkSquareRenderer()
        Assert.True(Toolstrip.ToolStripMain.Visible)
        For Each item As ToolStripItem In Toolstrip.ToolStripMain.Items
            ' Separators carry no image, so only the other items are checked.
            If TypeOf item IsNot ToolStripSeparator Then Assert.NotNull(item.Image)
        Next
        ' The strip starts with square edges and the dark scheme.
        Dim renderer = Assert.IsType(Of clsMyToolStripRenderer)(Toolstrip.ToolStripMain.Renderer)
        Assert.False(renderer.RoundedEdges)
        Assert.False(renderer.LightColorScheme)
        For Each dropDown In {Toolstrip.btnAudioChannel, Toolstrip.btnPlaybackSpeed, Toolstrip.btnAudioStreams}
            ' The three drop-downs must open above and to the right of their buttons.
            Assert.Equal(ToolStripDropDownDirection.AboveRight, dropDown.DropDownDirection)
        Next
    End Sub

    <Fact>
    Public Sub ClickedButtonsReportTheirNamesAndOpaqueToggles()
        Dim clicked As New List(Of String)
        AddHandler Toolstrip.ButtonClicked, Sub(name) clicked.Add(name)
        For Each name In ReportingButtons
            Click(Toolstrip.ToolStripMain.Items(name))
        Next
        ' btnOpaque was clicked once in the loop, so it is checked; a second click unchecks it and
        ' is reported again, hence the extra name.
        Assert.True(Toolstrip.btnOpaque.Checked)
        Click(Toolstrip.btnOpaque)
        Assert.False(Toolstrip.btnOpaque.Checked)
        Assert.Equal(ReportingButtons.Concat({"btnOpaque"}), clicked)
    End Sub

    <Fact>
    Public Sub DropDownAndSplitButtonsReportNoButtonClick()
        Dim clicked As New List(Of String)
        AddHandler Toolstrip.ButtonClicked, Sub(name) clicked.Add(name)
        Click(Toolstrip.btnAudioStreams)
        Click(Toolstrip.btnPlaybackSpeed)
        ' At x = 5 the click lands on the open button's main part, which reports through
        ' OpenButtonClicked, not ButtonClicked.
        Click(Toolstrip.btnOpen, 5)
        Assert.Empty(clicked)
    End Sub

    <Fact>
    Public Sub DisableAllKeepsOpenUnlessAskedAndSeparatorsAsTheyAre()
        Toolstrip.ButtonsDisableAll()
        For Each item As ToolStripItem In Toolstrip.ToolStripMain.Items
            ' Disabling all keeps separators as they were and leaves btnOpen enabled unless True
            ' is passed.
            Assert.Equal(TypeOf item Is ToolStripSeparator OrElse item Is Toolstrip.btnOpen, item.Enabled)
        Next
        Toolstrip.ButtonsDisableAll(True)
        Assert.False(Toolstrip.ButtonEnabled("btnOpen"))

        Toolstrip.ButtonsEnableAll()
        Assert.All(Toolstrip.ToolStripMain.Items.Cast(Of ToolStripItem), Sub(item) Assert.True(item.Enabled))
        Toolstrip.ButtonEnabled("pause") = False
        Assert.False(Toolstrip.pause.Enabled)
        Assert.True(Toolstrip.ButtonEnabled("play"))
    End Sub

    <Fact>
    Public Sub ButtonEnabledOfAnUnknownNameThrows()
        ' ButtonEnabled is expected to throw NullReferenceException for an unknown name, unlike
        ' ButtonChecked below.
        Assert.Throws(Of NullReferenceException)(Function() Toolstrip.ButtonEnabled("nosuch"))
    End Sub

    <Fact>
    Public Sub ButtonCheckedReachesPlainButtonsByNameAndIgnoresUnknownNames()
        Toolstrip.ButtonChecked("btnOpaque") = True
        Assert.True(Toolstrip.btnOpaque.Checked)
        Assert.True(Toolstrip.ButtonChecked("btnOpaque"))
        Assert.False(Toolstrip.ButtonChecked("play"))

        ' Setting an unknown name is ignored, and reading it gives False.
        Toolstrip.ButtonChecked("nosuch") = True
        Assert.False(Toolstrip.ButtonChecked("nosuch"))
    End Sub

    <Fact>
    Public Sub EachIconSetGivesEveryButtonAnImage()
        Dim buttons = Toolstrip.ToolStripMain.Items.Cast(Of ToolStripItem).Where(Function(item) TypeOf item IsNot ToolStripSeparator).ToList()
        For Each setImages As Action In {Sub() Toolstrip.SwitchImages(True), Sub() Toolstrip.SwitchImages(False), Sub() Toolstrip.SwitchImages(False, True)}
            ' Images are cleared first, so each call must set every image itself rather than leave
            ' the previous set in place.
            buttons.ForEach(Sub(item) item.Image = Nothing)
            setImages()
            Assert.All(buttons, Sub(item) Assert.NotNull(item.Image))
        Next
    End Sub

End Class
