Imports System.Reflection

''' <summary>
''' Shows MainForm as the program does, and raises a control's or timer's event through its own
''' protected On... method, as Windows Forms does when the user acts.
''' </summary>
Module Helpers

    Public Function ShowForm() As MainForm
        Dim form As New MainForm
        form.Show()
        Dim until As Date = Now.AddSeconds(5)
        Do While form.Timer1.Enabled And Now < until
            Application.DoEvents()
        Loop
        Return form
    End Function

    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    Public Sub ClickPalette(ByVal form As MainForm, ByVal p As Point)
        Raise(form.PalletePicture, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
    End Sub

    Public Sub Scroll(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll", EventArgs.Empty)
    End Sub

End Module
