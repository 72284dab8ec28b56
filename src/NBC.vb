' Hosts a web browser with back, forward, refresh, an address box and zoom menus. Navigation
' starts from Button1 or from Enter in TextBox1. Each completed document then copies the URL into
' the box and the page title into Form1's caption, and sets the back and forward items from the
' browser's history. The first completed document also sets a 50 percent zoom, tracked by
' Load_Switch. Zoom items pass a percentage through MenuZooming to Zooming, which sends an optical
' zoom command to the underlying ActiveX browser, and caught errors are shown in a message box and
' written through Module1.WriteLog.
Imports SHDocVw
Public Class NBC
    ''' <summary>
    ''' Every handler catches all errors and shows them with the exclamation icon, then
    ''' logs the message, so no error leaves the control.
    ''' </summary>
    Private Sub 戻るToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戻るToolStripMenuItem.Click
        Try
            WebBrowser1.GoBack()
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    Private Sub 進むToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 進むToolStripMenuItem.Click
        Try
            WebBrowser1.GoForward()
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    Private Sub 更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem.Click
        Try
            WebBrowser1.Refresh()
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts False and is set True by the first completed document, so the automatic zoom runs at
    ''' most once per form instance rather than on every page.
    ''' </summary>
    Dim Load_Switch As Boolean = False


    'ページが変わって読み込み完了した時
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try
            If Load_Switch = False Then
                ' Zooming is called directly here, so if the zoom command fails, the error lands
                ' in this handler's Catch and the rest of the update for this document is skipped.
                Zooming(50)
                Load_Switch = True
            End If
            ' Url is read after loading, so the box shows the browser's current address, which can
            ' differ from the text that was typed.
            TextBox1.Text = WebBrowser1.Url.ToString()
            ' The title goes to Form1's caption, not to this form's own Text.
            Form1.Text = WebBrowser1.DocumentTitle
            ' Back and forward availability only changes when navigation happens, so both items
            ' are recomputed after every completed document.
            susumeru(WebBrowser1)
            modoreru(WebBrowser1)
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    Private Sub WebBrowser1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.GotFocus
        Try
            ' Puts this browser's page title back into Form1's caption whenever the browser gains
            ' focus.
            Form1.Text = WebBrowser1.DocumentTitle
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            WebBrowser1.Navigate(TextBox1.Text)
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    'テキストボックスにキーダウンされた時
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Try
            ' Only Enter triggers navigation; every other key is left to the text box as normal
            ' input.
            Select Case e.KeyCode
                Case Windows.Forms.Keys.Enter
                    WebBrowser1.Navigate(TextBox1.Text)
            End Select
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub



    Private Sub 分割無しToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Forwards the call to Form1, passing this item's own sender and arguments unchanged.
        Form1.bunkatunashi(sender, e)

    End Sub

    Private Sub 二分割ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form1.bunkatu2(sender, e)

    End Sub

    Private Sub 四分割ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form1.bunkatu4(sender, e)

    End Sub

    Private Sub susumeru(ByVal webB As System.Windows.Forms.WebBrowser)
        ' Mirrors CanGoForward into the Forward item, so the item is disabled at the end of the
        ' history.
        If webB.CanGoForward = True Then
            進むToolStripMenuItem.Enabled = True
        Else
            進むToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub modoreru(ByVal webB As System.Windows.Forms.WebBrowser)
        ' Mirrors CanGoBack into the Back item, so the item is disabled at the start of the
        ' history.
        If webB.CanGoBack = True Then
            戻るToolStripMenuItem.Enabled = True
        Else
            戻るToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub NBC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Runs the same enable checks at load time, before any page has completed, so both
            ' items start out matching the browser's current history.
            susumeru(WebBrowser1)
            modoreru(WebBrowser1)
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub


    Private Sub ToolStripMenuItem_zoom500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom500.Click
        MenuZooming(500)
    End Sub
    Private Sub Zooming(ByVal zoompow As Integer)
        ' The managed WebBrowser exposes no zoom member, so the ActiveX instance is cast to
        ' IWebBrowser2 and sent ExecWB with OLECMDID_OPTICAL_ZOOM. The percentage is passed as the
        ' input argument, so 200 doubles the page size and 50 halves it. This method has no Try,
        ' so any failure goes to its caller.
        DirectCast(Me.WebBrowser1.ActiveXInstance, IWebBrowser2).ExecWB(OLECMDID.OLECMDID_OPTICAL_ZOOM, OLECMDEXECOPT.OLECMDEXECOPT_DODEFAULT, zoompow, System.Type.Missing)
    End Sub

    ''' <summary>
    ''' The zoom items call this, so a zoom that fails, as before any page has loaded, is shown and
    ''' logged like every other handler's error.
    ''' </summary>
    Private Sub MenuZooming(ByVal zoompow As Integer)
        Try
            Zooming(zoompow)
        Catch ex As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：support@mail.example" & vbCrLf & "エラー詳細：" & ex.Message, MsgBoxStyle.Exclamation)
            Module1.WriteLog(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem_zoom400_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom400.Click
        MenuZooming(400)
    End Sub
    Private Sub ToolStripMenuItem_zoom30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom30.Click
        MenuZooming(30)
    End Sub
    Private Sub ToolStripMenuItem_zoom50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom50.Click
        MenuZooming(50)
    End Sub
    Private Sub ToolStripMenuItem_zoom75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom75.Click
        MenuZooming(75)
    End Sub
    Private Sub ToolStripMenuItem_zoom100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom100.Click
        MenuZooming(100)
    End Sub
    Private Sub ToolStripMenuItem_zoom200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom200.Click
        MenuZooming(200)
    End Sub
    ''' <summary>
    ''' Each zoom item differs only in the percentage it passes; the items range from 30 up to 500.
    ''' </summary>
    Private Sub ToolStripMenuItem_zoom300_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_zoom300.Click
        MenuZooming(300)
    End Sub
End Class
