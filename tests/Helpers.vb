Imports System.Reflection

''' <summary>
''' Shows MainForm as the program does, and reaches a control's or timer's event through its own
''' protected On... method, as Windows Forms does when the user acts.
''' </summary>
Module Helpers

    Public Function ShowForm() As MainForm
        Dim form As New MainForm
        form.Show()
        Pump(form)
        Return form
    End Function

    ''' <summary>Pumps messages until Timer1's one-shot Tick has run.</summary>
    Public Sub Pump(ByVal form As MainForm)
        Dim until As Date = Now.AddSeconds(5)
        Do While form.Timer1.Enabled And Now < until
            Application.DoEvents()
        Loop
    End Sub

    Public Function Invoke(ByVal target As Object, ByVal method As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Function

    Public Sub Mouse(ByVal form As MainForm, ByVal method As String, ByVal button As MouseButtons, ByVal p As Point)
        Invoke(form.PalletePicture, method, New MouseEventArgs(button, 1, p.X, p.Y, 0))
    End Sub

    Public Sub Scroll(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        Invoke(bar, "OnScroll", EventArgs.Empty)
    End Sub

    ''' <summary>The data boxes, in the order R, G, B, hex R, G, B, C, M, Y, K, H, S, V, Y, Cr, Cb.</summary>
    Public Function Boxes(ByVal form As MainForm) As String
        Return String.Join(" ", New String() {form.TextRed.Text, form.TextGreen.Text, form.TextBlue.Text,
            form.TextRedHex.Text, form.TextGreenHex.Text, form.TextBlueHex.Text,
            form.TextCyan.Text, form.TextMagenta.Text, form.TextYellow.Text, form.TextBlack.Text,
            form.TextHue.Text, form.TextSaturation.Text, form.TextValue.Text,
            form.TextBrightness.Text, form.TextColor_r.Text, form.TextColor_b.Text})
    End Function

    Public Function Bars(ByVal form As MainForm) As Integer()
        Return New Integer() {form.RedAdjBar.Value, form.GreenAdjBar.Value, form.BlueAdjBar.Value}
    End Function

End Module
