''' <summary>
''' Test helper: answers the next modal dialog, such as the print or save dialog, once it is open.
''' </summary>
Module Dialogs
    Public Sub AnswerNext(ByVal answer As Action(Of Form))
        Dim wait As New Timer With {.Interval = 200}
        AddHandler wait.Tick, Sub()
                                  Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                  If top.Modal Then
                                      wait.Stop()
                                      answer(top)
                                  End If
                              End Sub
        wait.Start()
    End Sub
End Module
