Imports System.Math

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim txt As String
        Dim n1, n2, n3 As String

        txt = My.Application.Info.Version.ToString
        n1 = GetFirstAhead(txt, ".")
        txt = GetFirstFollow(txt, ".")
        n2 = GetFirstAhead(txt, ".")
        txt = GetFirstFollow(txt, ".")
        n3 = GetFirstAhead(txt, ".")

        ' The title shows only the first three parts of the version.
        Me.Text = My.Application.Info.ProductName & " V" & n1 & "." & n2 & "." & n3

        Dim Margin As Double
        Dim RowPitch As Double
        Dim Row As Integer

        ' The row pitch is the usable height / 12 + 0.2. A 370-high panel gives 30.2, so row 11
        ' sits at 332.2, which rounds to 332.
        RowPitch = (Panel2.Height - 10) / 12 + 0.2
        Margin = 4.0
        Row = 0

        PictureBox1.Top = RowPitch * Row
        TextBox1.Top = PictureBox1.Top
        PanelRGB1.Top = TextBox1.Top + TextBox1.Height + Margin
        Row += 1

        PictureBox2.Top = RowPitch * Row
        TextBox2.Top = PictureBox2.Top
        PanelRGB2.Top = TextBox2.Top + TextBox2.Height + Margin
        Row += 1

        PictureBox3.Top = RowPitch * Row
        TextBox3.Top = PictureBox3.Top
        PanelRGB3.Top = TextBox3.Top + TextBox3.Height + Margin
        Row += 1

        PictureBox4.Top = RowPitch * Row
        TextBox4.Top = PictureBox4.Top
        PanelRGB4.Top = TextBox4.Top + TextBox4.Height + Margin
        Row += 1

        PictureBox5.Top = RowPitch * Row
        TextBox5.Top = PictureBox5.Top
        PanelRGB5.Top = TextBox5.Top + TextBox5.Height + Margin
        Row += 1

        PictureBox6.Top = RowPitch * Row
        TextBox6.Top = PictureBox6.Top
        PanelRGB6.Top = TextBox6.Top + TextBox6.Height + Margin
        Row += 1

        PictureBox7.Top = RowPitch * Row
        TextBox7.Top = PictureBox7.Top
        PanelRGB7.Top = TextBox7.Top + TextBox7.Height + Margin
        Row += 1

        PictureBox8.Top = RowPitch * Row
        TextBox8.Top = PictureBox8.Top
        PanelRGB8.Top = TextBox8.Top + TextBox8.Height + Margin
        Row += 1

        PictureBox9.Top = RowPitch * Row
        TextBox9.Top = PictureBox9.Top
        PanelRGB9.Top = TextBox9.Top + TextBox9.Height + Margin
        Row += 1


        PictureBox10.Top = RowPitch * Row
        TextBox10.Top = PictureBox10.Top
        PanelRGB10.Top = TextBox10.Top + TextBox10.Height + Margin
        Row += 1

        PictureBox11.Top = RowPitch * Row
        TextBox11.Top = PictureBox11.Top
        PanelRGB11.Top = TextBox11.Top + TextBox11.Height + Margin
        Row += 1

        PictureBox12.Top = RowPitch * Row
        TextBox12.Top = PictureBox12.Top
        PanelRGB12.Top = TextBox12.Top + TextBox12.Height + Margin

        Picked.R = 255
        Picked.G = 255
        Picked.B = 255

        RedAdjBar.Value = 255
        GreenAdjBar.Value = 255
        BlueAdjBar.Value = 255

        biasR = 0
        biasG = 0
        biasB = 0
        biasBright = 0

        PrevBiasR = 0
        PrevBiasG = 0
        PrevBiasB = 0
        PrevBright = 0

        Picked.H = 0
        Picked.S = 100
        Picked.V = 100

        White = Picked

        ' These flags are True only while the text boxes below are written, and are cleared right
        ' after.
        RedChanged = True
        GreenChanged = True
        BlueChanged = True

        RedText.Text = Format(biasR, "")
        GreenText.Text = Format(biasG, "")
        BlueText.Text = Format(biasB, "")
        BrightText.Text = Format(Picked.V, "")

        RedChanged = False
        GreenChanged = False
        BlueChanged = False


        'Init triangle point
        PointG.X = 10
        PointG.Y = PalletePicture.Height - 10
        PointB.X = PalletePicture.Width - 10
        PointB.Y = PalletePicture.Height - 10
        ' Apex height of an equilateral triangle is side * sqrt(3) / 2. A 320-wide picture gives
        ' corners at x 10 and 310, side 300, and the apex about 259.8 px above the base.
        PointR.Y = PointG.Y - (PointB.X - PointG.X) / 2 * Sqrt(3)
        PointR.X = PointG.X + (PointB.X - PointG.X) / 2
        Triangle = PointB.X - PointG.X

        NoOfSaved = 12
        SavedIndex = 0


        Timer1.Interval = 500
        Timer1.Enabled = True

        Timer2.Interval = 500
        Timer2.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' This is a one-shot timer: it turns itself off, so the full redraw runs once each time it
        ' is enabled, at load or by the redraw button.
        Timer1.Enabled = False
        MakeColorPalette(Picked)
        PickedColor.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))

        WriteRedPicture()
        WriteGreenPicture()
        WriteBluePicture()
        WriteColorData(Picked)

    End Sub


    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The sliders only store biases, and this poll redraws the palette at most every 500 ms
        ' and only when a bias has changed. Scrolling therefore does not trigger a full redraw on
        ' every step.
        If biasR <> PrevBiasR Or biasG <> PrevBiasG Or biasB <> PrevBiasB Or biasBright <> PrevBright Then
            PrevBiasR = biasR
            PrevBiasG = biasG
            PrevBiasB = biasB
            PrevBright = biasBright
            MakeColorPalette(Picked)
        End If
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Application.Exit()

    End Sub

    Private Sub MainForm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub


    Private Sub MakeColorPalette(ByVal ColorVal As ColorData)
        Dim PaletteGraphics As Graphics
        Dim Y, X As Integer
        Dim ColorR, ColorG, ColorB As Integer


        PaletteGraphics = PalletePicture.CreateGraphics
        PalletePicture.BackColor = Color.White
        PaletteGraphics.Clear(PalletePicture.BackColor)

        ' The minimum starts above any channel value and the maximum below, so the first pixel
        ' replaces both.
        MinR = 256 : MaxR = 0
        MinG = 256 : MaxG = 0
        MinB = 256 : MaxB = 0

        ' Y counts down because the apex is above the base in screen coordinates. The step of 2
        ' matches the 2x2 squares filled below.
        For Y = PointG.Y To PointR.Y Step -2
            Edge = GetMinMax(PointG.Y - Y)

            For X = Edge.Min To Edge.Max Step 2
                LengthR = GetLength(X, Y, PointR)
                LengthG = GetLength(X, Y, PointG)
                LengthB = GetLength(X, Y, PointB)

                ' A channel is 255 at its own corner and falls to 0 at one side length away, so
                ' the far edge is 0 before any bias. The centroid lies side / sqrt(3) away and
                ' gives 255 - 255 / 1.732, about 108. Tint and brightness are then added and the
                ' result clamped to 0..255.
                ColorR = 255 - (LengthR / Triangle * 255) + biasR + biasBright
                If ColorR > 255 Then ColorR = 255
                If ColorR < 0 Then ColorR = 0

                ColorG = 255 - (LengthG / Triangle * 255) + biasG + biasBright
                If ColorG > 255 Then ColorG = 255
                If ColorG < 0 Then ColorG = 0

                ColorB = 255 - (LengthB / Triangle * 255) + biasB + biasBright
                If ColorB > 255 Then ColorB = 255
                If ColorB < 0 Then ColorB = 0

                If MinR > ColorR Then MinR = ColorR
                If MaxR < ColorR Then MaxR = ColorR

                If MinG > ColorG Then MinG = ColorG
                If MaxG < ColorG Then MaxG = ColorG

                If MinB > ColorB Then MinB = ColorB
                If MaxB < ColorB Then MaxB = ColorB

                Using CellBrush As New SolidBrush(ColorTranslator.FromOle(RGB(ColorR, ColorG, ColorB)))
                    PaletteGraphics.FillRectangle(CellBrush, X, Y, 2, 2)
                End Using

            Next X
        Next Y
        PaletteGraphics.Dispose()
        DrawBrightBar()
    End Sub


    Private Sub WriteColorData(ByVal ColorVal As ColorData)

        'RGB data
        TextRed.Text = Format(ColorVal.R, "")
        TextGreen.Text = Format(ColorVal.G, "")
        TextBlue.Text = Format(ColorVal.B, "")
        TextRedHex.Text = ColorVal.R.ToString("X2")
        TextGreenHex.Text = ColorVal.G.ToString("X2")
        TextBlueHex.Text = ColorVal.B.ToString("X2")

        'CMYK data
        ColorVal = RGBtoCMYK(ColorVal)
        TextCyan.Text = Format(ColorVal.C, "")
        TextMagenta.Text = Format(ColorVal.M, "")
        TextYellow.Text = Format(ColorVal.Y, "")
        TextBlack.Text = Format(ColorVal.K, "")

        'HSV data
        ColorVal = RGBtoHSV(ColorVal)
        TextHue.Text = Format(ColorVal.H, "")
        TextSaturation.Text = Format(ColorVal.S, "")
        TextValue.Text = Format(ColorVal.V, "")

        'YCrCb data
        ColorVal = RGBtoYCrCb(ColorVal)
        TextBrightness.Text = Format(ColorVal.Yc, "")
        TextColor_r.Text = Format(ColorVal.Cr, "")
        TextColor_b.Text = Format(ColorVal.Cb, "")

    End Sub


    Private Sub WriteRedPicture()
        Dim PicGraphics As Graphics
        Dim X, Level, YLen, increment As Integer

        PicGraphics = RedPicture.CreateGraphics
        Level = 0
        YLen = RedPicture.Height
        ' The Integer result rounds. A 510-wide picture gives a step of 2 and 255 bars shaded 0 to
        ' 254.
        increment = RedPicture.Width / 255
        For X = 0 To RedPicture.Width - 2 Step increment
            Using BarBrush As New SolidBrush(ColorTranslator.FromOle(RGB(Level, 0, 0)))
                PicGraphics.FillRectangle(BarBrush, X, 0, 2, YLen)
            End Using
            Level = Level + 1
        Next X
        PicGraphics.Dispose()
    End Sub

    Private Sub WriteGreenPicture()
        Dim PicGraphics As Graphics
        Dim X, Level, YLen, increment As Integer

        PicGraphics = GreenPicture.CreateGraphics
        Level = 0
        YLen = GreenPicture.Height
        increment = GreenPicture.Width / 255
        For X = 0 To GreenPicture.Width - 2 Step increment
            Using BarBrush As New SolidBrush(ColorTranslator.FromOle(RGB(0, Level, 0)))
                PicGraphics.FillRectangle(BarBrush, X, 0, 2, YLen)
            End Using
            Level = Level + 1
        Next X
        PicGraphics.Dispose()
    End Sub

    Private Sub WriteBluePicture()
        Dim PicGraphics As Graphics
        Dim X, Level, YLen, increment As Integer

        PicGraphics = BluePicture.CreateGraphics
        Level = 0
        YLen = BluePicture.Height
        increment = BluePicture.Width / 255
        For X = 0 To BluePicture.Width - 2 Step increment
            Using BarBrush As New SolidBrush(ColorTranslator.FromOle(RGB(0, 0, Level)))
                PicGraphics.FillRectangle(BarBrush, X, 0, 2, YLen)
            End Using
            Level = Level + 1
        Next X
        PicGraphics.Dispose()
    End Sub


    Private Sub RedrawButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedrawButton.Click
        Timer1.Interval = 10
        Timer1.Enabled = True
    End Sub

    Private Sub DrawBrightBar()
        Dim BrightGraphics As Graphics
        Dim X, Y, Width, Height, GrayLevel As Integer
        BrightGraphics = BrightPicture.CreateGraphics

        Y = 0
        Height = BrightPicture.Height
        ' Adding 1 to the bar width makes neighbouring bars overlap, so rounding leaves no gaps. A
        ' width of 300 gives steps of about 1.18 px and bars 2 px wide.
        Width = BrightPicture.Width / 255 + 1
        GrayLevel = 0

        For index As Integer = 0 To 255
            X = BrightPicture.Width / 255 * index
            Using BarBrush As New SolidBrush(ColorTranslator.FromOle(RGB(GrayLevel, GrayLevel, GrayLevel)))
                BrightGraphics.FillRectangle(BarBrush, X, Y, Width, Height)
            End Using
            GrayLevel += 1
            ' This clamp holds the value at 255 after the last of the 256 bars.
            If GrayLevel > 255 Then GrayLevel = 255
        Next
        BrightGraphics.Dispose()

    End Sub


    Private Sub RedBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedBar.Scroll
        RedChanged = True
        biasR = RedBar.Value
        RedText.Text = Format(biasR, "")
        RedChanged = False
    End Sub

    Private Sub GreenBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreenBar.Scroll
        GreenChanged = True
        biasG = GreenBar.Value
        GreenText.Text = Format(biasG, "")
        GreenChanged = False
    End Sub

    Private Sub BlueBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueBar.Scroll
        BlueChanged = True
        biasB = BlueBar.Value
        BlueText.Text = Format(biasB, "")
        BlueChanged = False
    End Sub

    Private Sub BrightBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrightBar.Scroll
        BrightChanged = True
        biasBright = BrightBar.Value
        BrightText.Text = Format(biasBright, "")
        BrightChanged = False
    End Sub

    Private Sub RedAdjBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedAdjBar.Scroll
        Picked.R = RedAdjBar.Value
        WriteColorData(Picked)
        PickedColor.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub GreenAdjBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreenAdjBar.Scroll
        Picked.G = GreenAdjBar.Value
        WriteColorData(Picked)
        PickedColor.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub BlueAdjBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueAdjBar.Scroll
        Picked.B = BlueAdjBar.Value
        WriteColorData(Picked)
        PickedColor.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub To_Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click, PictureBox12.Click
        ' Slot N (PictureBoxN) keeps the picked colour in Saved(N - 1) and shows it in TextBoxN and
        ' in the TextBoxNR, TextBoxNG and TextBoxNB row under it.
        Dim N As Integer = CInt(Mid(sender.Name, Len("PictureBox") + 1))
        Saved(N - 1) = Picked
        sender.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
        Controls.Find("TextBox" & N, True)(0).Text = Picked.R.ToString("X2") & Picked.G.ToString("X2") & Picked.B.ToString("X2")
        Controls.Find("TextBox" & N & "R", True)(0).Text = Format(Picked.R, "")
        Controls.Find("TextBox" & N & "G", True)(0).Text = Format(Picked.G, "")
        Controls.Find("TextBox" & N & "B", True)(0).Text = Format(Picked.B, "")
    End Sub

    Private Sub PalletePicture_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PalletePicture.MouseClick
        Dim RLine As Integer
        Dim LLengthR, LLengthG, LLengthB As Double


        If e.Button = System.Windows.Forms.MouseButtons.Left Then

            RLine = PointG.Y - e.Y

            Edge = GetMinMax(RLine)

            ' RLine is the height above the base. Points below the base or above the apex are
            ' ignored before the row span is checked.
            If RLine >= 0 And RLine <= PointG.Y - PointR.Y Then
                If e.X >= Edge.Min And e.X <= Edge.Max Then
                    LLengthR = GetLength(e.X, e.Y, PointR)
                    LLengthG = GetLength(e.X, e.Y, PointG)
                    LLengthB = GetLength(e.X, e.Y, PointB)

                    ' This must stay the same formula as the palette drawing, or the picked colour
                    ' will not match the pixel under the cursor.
                    Picked.R = 255 - (LLengthR / Triangle * 255) + biasR + biasBright
                    If Picked.R < 0 Then Picked.R = 0
                    If Picked.R > 255 Then Picked.R = 255


                    Picked.G = 255 - (LLengthG / Triangle * 255) + biasG + biasBright
                    If Picked.G < 0 Then Picked.G = 0
                    If Picked.G > 255 Then Picked.G = 255

                    Picked.B = 255 - (LLengthB / Triangle * 255) + biasB + biasBright
                    If Picked.B < 0 Then Picked.B = 0
                    If Picked.B > 255 Then Picked.B = 255

                    WriteColorData(Picked)

                    PickedColor.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))


                    ' The adjust bars below read R, G and B from the converted value, so the
                    ' conversion must carry them through unchanged.
                    Picked = RGBtoCMYK(Picked)

                    ' Setting Value in code does not raise Scroll, so the AdjBar handlers do not
                    ' run here.
                    RedAdjBar.Value = Picked.R
                    GreenAdjBar.Value = Picked.G
                    BlueAdjBar.Value = Picked.B

                End If
            End If
        End If
    End Sub
    Private Sub PalletePicture_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PalletePicture.MouseMove
        Dim RLine As Integer
        Dim LLengthR, LLengthG, LLengthB As Double
        Dim Mouse As ColorData

        If e.Button = System.Windows.Forms.MouseButtons.Left Then

            RLine = PointG.Y - e.Y

            Edge = GetMinMax(RLine)

            If RLine >= 0 And RLine <= PointG.Y - PointR.Y Then
                If e.X >= Edge.Min And e.X <= Edge.Max Then
                    LLengthR = GetLength(e.X, e.Y, PointR)
                    LLengthG = GetLength(e.X, e.Y, PointG)
                    LLengthB = GetLength(e.X, e.Y, PointB)
                    ' Dragging works on a local copy and leaves Picked unchanged. Only a click
                    ' commits the colour and moves the adjust bars.
                    Mouse.R = 255 - (LLengthR / Triangle * 255) + biasR + biasBright
                    If Mouse.R < 0 Then Mouse.R = 0
                    If Mouse.R > 255 Then Mouse.R = 255

                    Mouse.G = 255 - (LLengthG / Triangle * 255) + biasG + biasBright
                    If Mouse.G < 0 Then Mouse.G = 0
                    If Mouse.G > 255 Then Mouse.G = 255

                    Mouse.B = 255 - (LLengthB / Triangle * 255) + biasB + biasBright
                    If Mouse.B < 0 Then Mouse.B = 0
                    If Mouse.B > 255 Then Mouse.B = 255

                    WriteColorData(Mouse)

                    PickedColor.BackColor = ColorTranslator.FromOle(RGB(Mouse.R, Mouse.G, Mouse.B))

                End If
            End If
        End If
    End Sub

    Private Function GetMinMax(ByVal Y As Integer) As MinMax
        Dim Temp As Integer

        ' Each side rises at 60 degrees, so at height Y above the base the row narrows by Y /
        ' sqrt(3) on each side. Y = 0 spans PointG.X to PointB.X; Y = 86.6 trims 50 from each end.
        ' The Integer assignment rounds the result.
        Temp = Y / Sqrt(3)
        GetMinMax.Min = PointG.X + Temp
        GetMinMax.Max = PointB.X - Temp
    End Function

End Class
