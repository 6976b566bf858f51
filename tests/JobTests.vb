<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' All tests share module-level values such as Picked, MinR and PointG, so they must run one at a
''' time.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Pure white is what the form shows once the first Tick has run, and again after a redraw.
    ''' </summary>
    Private Const WhiteBoxes As String = "255 255 255 FF FF FF 0 0 0 0 0 0 100 255 128 128"
    Private Const RedBoxes As String = "255 0 0 FF 00 00 0 100 100 0 0 100 100 76 255 85"

    <Fact>
    Public Sub StartShowsTitleAndWhite()
        Using form As MainForm = ShowForm()
            ' Pump also gives up after five seconds, so a stopped Timer1 shows the one-shot Tick
            ' actually ran rather than timing out.
            Assert.False(form.Timer1.Enabled)
            Assert.Equal("TriPallete V1.0.0", form.Text)
            Assert.Equal(WhiteBoxes, Boxes(form))
            Assert.Equal(New Integer() {255, 255, 255}, Bars(form))
            ' RedText, GreenText and BlueText show the bias bars, which start at 0, and BrightText
            ' shows the brightness bar at 100.
            Assert.Equal("0 0 0 100", String.Join(" ", form.RedText.Text, form.GreenText.Text, form.BlueText.Text, form.BrightText.Text))
        End Using
    End Sub

    <Fact>
    Public Sub PickTakesColourInsideTriangleOnly()
        Using form As MainForm = ShowForm()
            ' A left click at the red corner fills every box, moves the adjust bars and sets the
            ' swatch.
            Mouse(form, "OnMouseClick", MouseButtons.Left, PointR)
            Assert.Equal(RedBoxes, Boxes(form))
            Assert.Equal(New Integer() {255, 0, 0}, Bars(form))
            Assert.Equal(Color.Red.ToArgb, form.PickedColor.BackColor.ToArgb)
            ' Picked keeps the converted fields too, so its M matches the magenta box.
            Assert.Equal(100, Picked.M)

            ' Left of the base's green end, below the base, and a right click: nothing changes.
            Mouse(form, "OnMouseClick", MouseButtons.Left, New Point(PointG.X - 1, PointG.Y))
            Mouse(form, "OnMouseClick", MouseButtons.Left, New Point(PointR.X, PointG.Y + 1))
            Mouse(form, "OnMouseClick", MouseButtons.Right, PointG)
            Assert.Equal(RedBoxes, Boxes(form))
            Assert.Equal(New Integer() {255, 0, 0}, Bars(form))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewShowsColourUnderDragWithoutPicking()
        Using form As MainForm = ShowForm()
            ' A move with no button held changes nothing.
            Mouse(form, "OnMouseMove", MouseButtons.None, PointG)
            Assert.Equal(WhiteBoxes, Boxes(form))

            ' Dragging with the left button shows the colour under the cursor in the RGB boxes and
            ' the swatch only; Picked and the adjust bars stay white, so a preview never commits.
            Mouse(form, "OnMouseMove", MouseButtons.Left, PointG)
            Assert.Equal("0 255 0", String.Join(" ", form.TextRed.Text, form.TextGreen.Text, form.TextBlue.Text))
            Assert.Equal(Color.Lime.ToArgb, form.PickedColor.BackColor.ToArgb)
            Assert.Equal(New Integer() {255, 255, 255}, {Picked.R, Picked.G, Picked.B})
            Assert.Equal(New Integer() {255, 255, 255}, Bars(form))
        End Using
    End Sub

    <Fact>
    Public Sub BiasShowsValueRedrawsAndJoinsLaterPicks()
        Using form As MainForm = ShowForm()
            Assert.Equal(0, MinR)
            Scroll(form.RedBar, 60)
            Assert.Equal("60", form.RedText.Text)

            ' RedText followed the bar at once, but MinR only takes the new 60 when Timer2 ticks.
            Invoke(form.Timer2, "OnTick", EventArgs.Empty)
            Assert.Equal(60, MinR)

            ' The green corner alone gives 0 255 0; with the red bias at 60, the pick reads 60 255
            ' 0.
            Mouse(form, "OnMouseClick", MouseButtons.Left, PointG)
            Assert.Equal("60 255 0", String.Join(" ", form.TextRed.Text, form.TextGreen.Text, form.TextBlue.Text))

            Scroll(form.BrightBar, -255)
            Assert.Equal("-255", form.BrightText.Text)
            Invoke(form.Timer2, "OnTick", EventArgs.Empty)
            ' Brightness -255 brings green's and blue's maxima to 0, while red's stays at its bias
            ' of 60.
            Assert.Equal(New Integer() {60, 0, 0}, {MaxR, MaxG, MaxB})
        End Using
    End Sub

    <Fact>
    Public Sub AdjustChangesOneChannel()
        Using form As MainForm = ShowForm()
            Scroll(form.RedAdjBar, 0)
            ' Dropping only red from white leaves cyan: C 100 and hue 180, while green and blue
            ' keep 255.
            Assert.Equal("0 255 255 00 FF FF 100 0 0 0 180 100 100 179 0 171", Boxes(form))
            Assert.Equal(0, Picked.R)
            Assert.Equal(Color.Cyan.ToArgb, form.PickedColor.BackColor.ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub ReDrawDrawsAgain()
        Using form As MainForm = ShowForm()
            ' The shown state is spoiled first so the redraw has something to undo.
            form.TextRed.Text = ""
            MinR = -1
            form.RedrawButton.PerformClick()
            Assert.True(form.Timer1.Enabled)
            ' The effects of the redraw appear only once Pump lets Timer1's Tick run.
            Pump(form)
            Assert.Equal("255", form.TextRed.Text)
            Assert.Equal(0, MinR)
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeepsPickedColourInSlot()
        Using form As MainForm = ShowForm()
            Mouse(form, "OnMouseClick", MouseButtons.Left, PointR)
            ' Clicking a slot stores the current pick, so slot 1 gets red.
            Invoke(form.PictureBox1, "OnClick", EventArgs.Empty)
            Scroll(form.GreenAdjBar, 128)
            ' Slot 12 is saved after green is set to 128, so it holds 255, 128, 0 while slot 1
            ' keeps red.
            Invoke(form.PictureBox12, "OnClick", EventArgs.Empty)

            Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb, form.PictureBox1.BackColor.ToArgb)
            Assert.Equal("FF0000", form.TextBox1.Text)
            Assert.Equal(New String() {"255", "0", "0"}, {form.TextBox1R.Text, form.TextBox1G.Text, form.TextBox1B.Text})
            ' Saved is zero-based: slot 1 is Saved(0) and slot 12 is Saved(11).
            Assert.Equal(0, Saved(0).G)

            Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb, form.PictureBox12.BackColor.ToArgb)
            Assert.Equal("FF8000", form.TextBox12.Text)
            Assert.Equal(New String() {"255", "128", "0"}, {form.TextBox12R.Text, form.TextBox12G.Text, form.TextBox12B.Text})
            Assert.Equal(128, Saved(11).G)
            ' A slot that was never clicked keeps its empty text.
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsProgram()
        Using form As MainForm = ShowForm()
            form.ExitButton.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class
