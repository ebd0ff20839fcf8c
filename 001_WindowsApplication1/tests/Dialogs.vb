''' <summary>
''' Answers a modal dialog from inside its own message loop, as a user would.
''' </summary>
Module Dialogs

    ''' <summary>
    ''' Calls answer with the first visible form opened since this call whose type name is Like typeName.
    ''' </summary>
    Sub WhenShown(typeName As String, answer As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name Like typeName AndAlso f.Visible AndAlso Not before.Contains(f) Then
                                           timer.Stop()
                                           answer(f)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

End Module
