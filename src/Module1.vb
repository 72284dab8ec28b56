Module Module1
    ''' <summary>
    ''' Appends one line, the current date and time and then the message, to log.txt in the
    ''' program's folder. The file is created when it is absent.
    ''' </summary>
    Public Sub WriteLog(ByVal message As String)
        IO.File.AppendAllText(IO.Path.Combine(Application.StartupPath, "log.txt"), Now.ToString() & " " & message & vbCrLf)
    End Sub
End Module
