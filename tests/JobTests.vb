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

End Class
