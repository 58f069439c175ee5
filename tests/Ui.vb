''' <summary>
''' What a user's click, key or a timer's tick raises, through each control's own protected On...
''' method, and the program's default form instances.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Module Ui
    ReadOnly Property Forms As PocketWiki.My.MyProject.MyForms
        Get
            Return PocketWiki.My.MyProject.Forms
        End Get
    End Property

    Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub
End Module
