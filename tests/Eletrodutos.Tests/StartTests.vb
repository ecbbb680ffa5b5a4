Public Class StartTests

    ' Starts the program as Sub Main does, with the given command line, and returns the name of
    ' the screen it opened, closing it again.
    Private Shared Function ScreenOpenedBy(ParamArray args As String()) As String
        Dim opened As String = Nothing
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       opened = Application.OpenForms(0).Name
                                       Application.OpenForms(0).Close()
                                   End Sub
            timer.Start()
            Dim app As New Global.Eletrodutos.My.MyApplication()
            app.Run(args)
        End Using
        Return opened
    End Function

    <Fact>
    Public Sub OpensCurvasForCurvasAndCaixasOtherwise()
        Assert.Equal("curvas", ScreenOpenedBy("curvas"))
        Assert.Equal("caixas", ScreenOpenedBy())
    End Sub
End Class
