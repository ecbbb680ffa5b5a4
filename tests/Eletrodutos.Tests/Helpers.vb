Imports System.Reflection
Imports System.Text
Imports Mono.Data.Sqlite

' The tests share the program's folder, its .cfg files and LORMETRA.sdf, so they run one at a time.
<Assembly: Xunit.v3.Parallelization(Mode:=Xunit.Sdk.ParallelMode.None)>

Module Helpers
    ' The folder of the running exe: the forms' Application.StartupPath and where they write.
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ' A click as the user makes it: the control raises Click and the form's handler runs.
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Function Opened(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Return form
    End Function

    ' The lines of a .cfg file as the program wrote them: ANSI text, each line ending in CR LF.
    Public Function CfgLines(name As String) As String()
        Dim text = File.ReadAllText(Path.Combine(Folder, name), Encoding.GetEncoding(1252))
        Assert.EndsWith(vbCrLf, text)
        Return text.Substring(0, text.Length - 2).Split({vbCrLf}, StringSplitOptions.None)
    End Function

    ' Cancel raises both flags, leaves resposta.cfg as it was and closes the screen.
    Public Sub CancelAndCheck(tela As Form, cancel As Button)
        File.WriteAllText(Path.Combine(Folder, "resposta.cfg"), "earlier")
        Click(cancel)
        Assert.Equal({"1"}, CfgLines("cancela.cfg"))
        Assert.Equal({"1"}, CfgLines("espera.cfg"))
        Assert.Equal("earlier", File.ReadAllText(Path.Combine(Folder, "resposta.cfg")))
        Assert.True(tela.IsDisposed)
    End Sub

    Public Sub SetDefaultWidth(largura As Object)
        Using conn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "LORMETRA.sdf"))
            conn.Open()
            Using cmd As New SqliteCommand("UPDATE PADRAO SET LARGURA = @largura", conn)
                cmd.Parameters.AddWithValue("@largura", largura)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
