' Stand-in for the desktop's opener, compiled in off Windows only. On Windows, Process.Start of a
' page or a document hands it to the desktop, which opens the browser or the document's program;
' Debian's Mono 6.8 finds xdg-open and then throws a Win32Exception, and this machine has neither a
' desktop nor a browser. The program's Process.Start calls bind to this class instead: an executable
' file (Clear.bat) is started as a program, as before; a page or an existing document is noted, one
' line each, in desktop.log beside the program, as the desktop would have opened it; a document
' that does not exist throws the Win32Exception Windows throws. All else is System's own Process.
Namespace Global.System.Diagnostics

    Friend NotInheritable Class Process
        ''' <summary>System's own Process, which this class hides from the program.</summary>
        Private Shared ReadOnly SystemProcess As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")

        Public Shared Sub Start(ByVal fileName As String)
            Dim page As Uri = Nothing
            Dim file As String = fileName.Replace("\", "/")
            If Uri.TryCreate(fileName, UriKind.Absolute, page) AndAlso Not page.IsFile Then
                ' A page: the desktop's browser would show it.
            ElseIf Not IO.File.Exists(file) Then
                Throw New ComponentModel.Win32Exception(2)
            ElseIf {".bat", ".cmd", ".com", ".exe"}.Contains(IO.Path.GetExtension(file).ToLowerInvariant()) Then
                SystemProcess.GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {New ProcessStartInfo(file) With {.UseShellExecute = False}})
                Return
            End If
            IO.File.AppendAllText(IO.Path.Combine(Windows.Forms.Application.StartupPath, "desktop.log"), fileName & Environment.NewLine)
        End Sub

        ''' <summary>System's own Process of this program.</summary>
        Public Shared Function GetCurrentProcess() As Object
            Return SystemProcess.GetMethod("GetCurrentProcess", Type.EmptyTypes).Invoke(Nothing, Nothing)
        End Function
    End Class
End Namespace
