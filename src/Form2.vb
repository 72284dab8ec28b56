''' <summary>
''' Edits the saved Bモード address. On load, TextBox1 shows My.Settings.BURL. The button writes the
''' text back to the settings, saves them, passes the text to Form1.BModeURL and closes the editor.
''' An exception in either step is shown in a message box and written to the log.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TextBox1.Text = My.Settings.BURL
        Catch exp As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            My.Settings.BURL = TextBox1.Text
            My.Settings.Save()
            ' The next Bモード(Z) opens the new address without a restart.
            Form1.BModeURL = TextBox1.Text
            ' Close is reached only after saving succeeds, so on an exception the editor stays
            ' open with the typed text.
            Me.Close()
        Catch exp As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try
    End Sub
End Class
