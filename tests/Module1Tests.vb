Imports ウェブブラウザー四分割

Public Class Module1Tests

    <Fact>
    Public Sub WriteLogAppendsOneDatedLineEachCall()
        Dim path As String = IO.Path.Combine(Application.StartupPath, "log.txt")
        ' Deleting the file first means it starts empty, so exactly two lines are expected.
        IO.File.Delete(path)
        Module1.WriteLog("first")
        Module1.WriteLog("second")
        Dim lines As String() = IO.File.ReadAllLines(path)
        Assert.Equal(2, lines.Length)
        Assert.EndsWith(" first", lines(0))
        Assert.EndsWith(" second", lines(1))
        For Each line As String In lines
            ' The text before the last space must parse as a date, which is the timestamp WriteLog
            ' writes before the message.
            Assert.True(IsDate(line.Substring(0, line.LastIndexOf(" "c))))
        Next
    End Sub

End Class
