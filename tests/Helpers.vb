''' <summary>
''' Shows MainForm as the program does, and pumps messages until Timer1's first Tick has run.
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

End Module
