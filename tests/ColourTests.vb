''' <summary>Job 9: OLE colours and the renderer's dark and light schemes.</summary>
Public Class ColourTests
    Inherits HostedTest

    ''' <summary>
    ''' OLE colours are 0x00BBGGRR integers, so &amp;HFF is pure red, &amp;HFF0000 pure blue and
    ''' &amp;HFF00 full green, which is Color.Lime; reading them back must give the same integers.
    ''' </summary>
    <Fact>
    Public Sub ColourPropertiesExchangeOleColours()
        Toolstrip.ForegroundColor = &HFF
        Toolstrip.BackgroundColor = &HFF0000
        Toolstrip.ToolStripBackgroundColor = &HFF00
        Assert.Equal(Color.Red.ToArgb(), Toolstrip.ForeColor.ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), Toolstrip.BackColor.ToArgb())
        Assert.Equal(Color.Lime.ToArgb(), Toolstrip.ToolStripMain.BackColor.ToArgb())
        Assert.Equal({&HFF, &HFF0000, &HFF00}, {Toolstrip.ForegroundColor, Toolstrip.BackgroundColor, Toolstrip.ToolStripBackgroundColor})
    End Sub

    <Fact>
    Public Sub LightSchemePaintsACheckedButtonOtherwiseThanDark()
        ' A checked button that is not hovered takes RenderHighlight's lighter branch, whose fill
        ' differs between the dark and light schemes.
        Toolstrip.btnOpaque.Checked = True
        Dim dark = CheckedButtonPixel()
        Toolstrip.SetColorScheme(True)
        Assert.NotEqual(dark, CheckedButtonPixel())
        Toolstrip.SetColorScheme(False)
        Assert.Equal(dark, CheckedButtonPixel())
    End Sub

    ''' <summary>
    ''' DrawToBitmap paints the strip into memory, so whatever covers the form cannot change the
    ''' pixel, and item Bounds are already in the bitmap's strip coordinates.
    ''' </summary>
    Private Function CheckedButtonPixel() As Integer
        Dim strip = Toolstrip.ToolStripMain
        Using picture As New Bitmap(strip.Width, strip.Height)
            strip.DrawToBitmap(picture, New Rectangle(Point.Empty, strip.Size))
            Return picture.GetPixel(Toolstrip.btnOpaque.Bounds.X + 2, Toolstrip.btnOpaque.Bounds.Y + 2).ToArgb()
        End Using
    End Function

End Class
