<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests

    <Fact>
    Public Sub StartShowsTitleAndWhite()
        Using form As MainForm = ShowForm()
            Assert.False(form.Timer1.Enabled)
            Assert.Equal("TriPallete V1.0.0", form.Text)
            Assert.Equal("255", form.TextRed.Text)
            Assert.Equal("FF", form.TextRedHex.Text)
            Assert.Equal("100", form.TextValue.Text)
            Assert.Equal("255", form.TextBrightness.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeepsPickedColourInSlot()
        Using form As MainForm = ShowForm()
            ClickPalette(form, PointR)
            Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
            Scroll(form.GreenAdjBar, 128)
            Raise(form.PictureBox12, "OnClick", EventArgs.Empty)

            Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb, form.PictureBox1.BackColor.ToArgb)
            Assert.Equal("FF0000", form.TextBox1.Text)
            Assert.Equal(New String() {"255", "0", "0"}, {form.TextBox1R.Text, form.TextBox1G.Text, form.TextBox1B.Text})
            Assert.Equal(0, Saved(0).G)

            Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb, form.PictureBox12.BackColor.ToArgb)
            Assert.Equal("FF8000", form.TextBox12.Text)
            Assert.Equal(New String() {"255", "128", "0"}, {form.TextBox12R.Text, form.TextBox12G.Text, form.TextBox12B.Text})
            Assert.Equal(128, Saved(11).G)
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub

End Class
