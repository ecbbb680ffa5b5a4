Namespace My

    Partial Friend Class MyApplication

        ' The program that starts this one names the screen: "curvas" opens the fittings picker,
        ' anything else the junction box picker.
        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Contains("curvas") Then
                Me.MainForm = Global.Eletrodutos.curvas
            Else
                Me.MainForm = Global.Eletrodutos.caixas
            End If
        End Sub

    End Class

End Namespace
