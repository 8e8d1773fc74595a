Imports System.Diagnostics
Imports System.IO

''' <summary>
''' The user's browser as the desktop's opener finds it ($BROWSER): a small script that records each
''' address it is given.
''' </summary>
Friend Class UserBrowser
    Implements IDisposable

    Private ReadOnly Script As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Record As String = Script & ".opened"
    Private ReadOnly Previous As String = Environment.GetEnvironmentVariable("BROWSER")

    Sub New()
        File.WriteAllText(Script, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & Record & "'" & vbLf)
        Process.Start("chmod", "+x " & Script).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", Script)
    End Sub

    ''' <summary>The addresses opened so far, once the expected count has arrived or time ran out.</summary>
    Function Opened(expected As Integer) As String()
        WaitFor(Function() File.Exists(Record) AndAlso File.ReadAllLines(Record).Length >= expected)
        Return If(File.Exists(Record), File.ReadAllLines(Record), {})
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("BROWSER", Previous)
        File.Delete(Script)
        File.Delete(Record)
    End Sub
End Class
