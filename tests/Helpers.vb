Module Helpers

    ' A shown Form1, as the program starts it.
    Function ShownForm() As pragotron.Form1
        Dim f As New pragotron.Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Runs the click, closes the message box it opens and returns "title|text" of the box, or Nothing when none opened.
    Function CloseMessageBox(click As Action) As String
        Dim box As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is pragotron.Form1 Then Continue For
                    timer.Stop()
                    box = f.Text & "|" & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                    f.Close()
                    Exit For
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return box
    End Function

End Module
