''' <summary>
''' Checks the colour-model converters and small helpers against fixed numbers, each case chosen to
''' reach a branch, a guard, a clamp or a truncation. Rgb builds a ColorData with only R, G and B
''' set, and Cmyk, Hsv and YCrCb pass it through one converter and return that model's integer
''' fields as an array, so a whole result is compared at once. The last two tests reach the form's
''' private GetMinMax by reflection, and the final one checks a pixel drawn on screen against what a
''' click at that spot picks.
''' </summary>
Public Class RuleTests

    Private Shared Function Rgb(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer) As ColorData
        Dim c As ColorData
        c.R = r : c.G = g : c.B = b
        Return c
    End Function

    Private Shared Function Cmyk(ByVal c As ColorData) As Integer()
        c = RGBtoCMYK(c)
        Return New Integer() {c.C, c.M, c.Y, c.K}
    End Function

    Private Shared Function Hsv(ByVal c As ColorData) As Integer()
        c = RGBtoHSV(c)
        Return New Integer() {c.H, c.S, c.V}
    End Function

    Private Shared Function YCrCb(ByVal c As ColorData) As Integer()
        c = RGBtoYCrCb(c)
        Return New Integer() {c.Yc, c.Cr, c.Cb}
    End Function

    <Fact>
    Public Sub CmykGuardsBlackAndTruncates()
        Assert.Equal(New Integer() {0, 0, 0, 100}, Cmyk(Rgb(0, 0, 0)))
        ' For 128, M = 1 − 128/255 ≈ 0.498, shown as 49 and not 50, so fractions are cut rather
        ' than rounded.
        Assert.Equal(New Integer() {0, 49, 100, 0}, Cmyk(Rgb(255, 128, 0)))
    End Sub

    <Fact>
    Public Sub HsvTakesEachMaximumAndWrapsHue()
        Assert.Equal(New Integer() {0, 0, 50}, Hsv(Rgb(128, 128, 128)))
        Assert.Equal(New Integer() {0, 0, 0}, Hsv(Rgb(0, 0, 0)))
        ' A blue just above zero puts the hue slightly below 0, which wraps to about 359.3 and
        ' truncates to 359.
        Assert.Equal(New Integer() {359, 100, 100}, Hsv(Rgb(255, 0, 3)))
        Assert.Equal(New Integer() {60, 100, 100}, Hsv(Rgb(255, 255, 0)))
        Assert.Equal(New Integer() {240, 100, 100}, Hsv(Rgb(0, 0, 255)))
        Assert.Equal(New Integer() {300, 100, 100}, Hsv(Rgb(255, 0, 255)))
        ' Max 128 and min 64 give S = 64/128 = 50 and V = 128/255 ≈ 50.2, cut to 50, with red the
        ' maximum and hue 30.
        Assert.Equal(New Integer() {30, 50, 50}, Hsv(Rgb(128, 96, 64)))
    End Sub

    <Fact>
    Public Sub YCrCbClampsToByte()
        Assert.Equal(New Integer() {255, 128, 128}, YCrCb(Rgb(255, 255, 255)))
        ' Pure blue pushes Cb to 255, the top of the byte range.
        Assert.Equal(New Integer() {29, 107, 255}, YCrCb(Rgb(0, 0, 255)))
        Assert.Equal(New Integer() {0, 128, 128}, YCrCb(Rgb(0, 0, 0)))
    End Sub

    <Fact>
    Public Sub GetMinFindsSmallestOfThree()
        Assert.Equal(0.1, GetMin(0.2, 0.5, 0.1))
        Assert.Equal(0.2, GetMin(0.5, 0.2, 0.3))
    End Sub

    <Fact>
    Public Sub GetLengthTruncatesDistance()
        ' The distance from (1,1) to (3,3) is about 2.83, truncated to 2.
        Assert.Equal(2, GetLength(1, 1, New Point(3, 3)))
    End Sub

    <Fact>
    Public Sub VersionSplitsAtFirstSeparator()
        Assert.Equal("1", GetFirstAhead("1.0.0.0", "."c))
        Assert.Equal("0.0.0", GetFirstFollow("1.0.0.0", "."c))
        Assert.Equal("10", GetFirstAhead("10", "."c))
        Assert.Equal("", GetFirstFollow("10", "."c))
        Assert.Equal("", GetFirstAhead("", "."c))
        Assert.Equal("", GetFirstFollow("", "."c))
    End Sub

    <Fact>
    Public Sub GetMinMaxNarrowsRowTowardApex()
        Using form As New MainForm
            PointG = New Point(10, 310)
            PointB = New Point(310, 310)
            ' The argument is a height above the base, as the palette test pairs 100 with PointG.Y
            ' - 100: at 87 above this 300-wide base the row runs from 60 to 260, 50 in from each
            ' end.
            Dim edge As MinMax = Invoke(form, "GetMinMax", 87)
            Assert.Equal(New Integer() {60, 260}, {edge.Min, edge.Max})
        End Using
    End Sub

    <Fact>
    Public Sub PaletteDrawsWhatPickTakes()
        Using form As MainForm = ShowForm()
            Dim until As Date = Now.AddSeconds(1)
            Do While Now < until
                Application.DoEvents()
            Loop
            Dim y As Integer = PointG.Y - 100
            Dim p As New Point(Invoke(form, "GetMinMax", 100).Min + 60, y)
            Dim screen As Point = form.PalletePicture.PointToScreen(p)
            Using shot As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(shot)
                ' The screen is sampled before the click, so the pick is compared with the palette
                ' as first drawn.
                g.CopyFromScreen(screen, Point.Empty, New Size(1, 1))
                Mouse(form, "OnMouseClick", MouseButtons.Left, p)
                Assert.Equal(Color.FromArgb(Picked.R, Picked.G, Picked.B).ToArgb, shot.GetPixel(0, 0).ToArgb)
            End Using
        End Using
    End Sub

End Class
