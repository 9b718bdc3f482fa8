<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's own forms as a user would, and answers the message boxes and dialogs that
' they open (under Mono each of these is a form in Application.OpenForms).
Friend Module Ui

    ' frHome's default instance, the form the program starts, shown.
    Friend Function Home() As QuanoVex.frHome
        Dim form = QuanoVex.My.MyProject.Forms.frHome
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs act; each form that opens meanwhile is handed once to reply, the newest first.
    ' Returns their captions.
    Friend Function Answer(act As Action, reply As Action(Of Form)) As List(Of String)
        Dim captions As New List(Of String)
        Dim seen = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Only the newest form is answered: it is the one the user faces.
                                   Dim opened = Application.OpenForms.Cast(Of Form).LastOrDefault()
                                   If opened Is Nothing OrElse seen.Contains(opened) Then Return
                                   seen.Add(opened)
                                   captions.Add(opened.Text)
                                   reply(opened)
                               End Sub
        timer.Start()
        act()
        timer.Stop()
        Return captions
    End Function

    Friend Function CloseIt() As Action(Of Form)
        Return Sub(opened) opened.Close()
    End Function
End Module
