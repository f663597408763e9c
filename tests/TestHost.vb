''' <summary>
''' Puts controls on a shown form, as a program would, and presses them the way Windows Forms
''' does when the user acts.
''' </summary>
Module TestHost
    Function Show(ByVal ParamArray controls() As Control) As Form
        Dim f As New Form
        f.Controls.AddRange(controls)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Calls a control's protected On... method, as its window does for a user's click or key.
    ''' </summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>
    ''' Runs an action that opens a modal form and lets handle act on that form once it is open.
    ''' A failure in handle closes the form and is thrown once the action has returned.
    ''' </summary>
    Sub WhileModal(ByVal opens As Action, ByVal name As String, ByVal handle As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Name = name AndAlso open.Visible Then
                                           timer.Stop()
                                           Try
                                               handle(open)
                                           Catch ex As Exception
                                               failure = ex
                                               open.Close()
                                           End Try
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        opens()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub
End Module
