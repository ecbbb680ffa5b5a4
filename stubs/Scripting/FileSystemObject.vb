' Stand-in for Windows' Scripting.FileSystemObject, a COM class that Mono cannot create. Visual
' Basic's CreateObject("Scripting.FileSystemObject") finds this class by its full name. Only the
' members the forms call are here: text files in the ANSI code page (Windows-1252), lines ending
' in CR LF.
Imports System.IO
Imports System.Text

Public Class FileSystemObject
    Public Function CreateTextFile(FileName As String, Overwrite As Boolean) As TextStream
        Dim mode = If(Overwrite, FileMode.Create, FileMode.CreateNew)
        Return New TextStream(New StreamWriter(New FileStream(FileName, mode), Encoding.GetEncoding(1252)))
    End Function
End Class

Public Class TextStream
    Private ReadOnly Writer As StreamWriter

    Friend Sub New(writer As StreamWriter)
        Me.Writer = writer
    End Sub

    Public Sub WriteLine(Text As String)
        Writer.Write(Text & vbCrLf)
    End Sub

    Public Sub Close()
        Writer.Close()
    End Sub
End Class
