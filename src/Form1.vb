''' <summary>
''' Hosts four browser panes in nested split containers and lets the menu switch between one-, two-
''' and four-pane layouts. Load halves each splitter, opens a fixed start page in every pane's inner
''' browser, then replaces the B-mode address with the saved setting. The layout methods move
''' WebBrowser1 and WebBrowser3 between panels and toggle visibility. Each one sets only some
''' properties, so what appears depends on the layout that ran before. Each wired menu handler runs
''' inside Try, and on failure shows an error box and calls WriteLog.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The B-mode start address. Load overwrites it with My.Settings.BURL, and the B-mode menu
    ''' handler reads it.
    ''' </summary>
    Public BModeURL As String = "http://www.yahoo.co.jp/"
    Private Sub SplitContainer1_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub
    Private Sub GoogleOpen(ByVal Browser As WebBrowser)
        Browser.Navigate("http://google.com/")
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' SplitContainer3 and SplitContainer2 are split by height and SplitContainer1 by
            ' width. CInt rounds halves to even, so a height of 401 gives 200.5 and then a
            ' distance of 200.
            SplitContainer3.SplitterDistance = CInt(SplitContainer3.Height / 2)
            SplitContainer2.SplitterDistance = CInt(SplitContainer2.Height / 2)
            SplitContainer1.SplitterDistance = CInt(SplitContainer1.Width / 2)
            ' Each pane is a control with its own inner WebBrowser1, and that inner browser is
            ' what navigates.
            GoogleOpen(WebBrowser1.WebBrowser1)

            GoogleOpen(WebBrowser2.WebBrowser1)

            GoogleOpen(WebBrowser3.WebBrowser1)
            GoogleOpen(WebBrowser4.WebBrowser1)

            ' The setting is read only after all four panes have started loading. If reading it
            ' throws, the catch below still runs and closes the form.
            BModeURL = My.Settings.BURL


        Catch exp As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
            ' Closing from Load means a startup failure leaves no window open after the message
            ' box.
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Two-pane layout: WebBrowser1 fills the left panel of SplitContainer1 and WebBrowser3 the
    ''' right. Both are moved out before SplitContainer2 and SplitContainer3 are hidden, because in
    ''' the four-pane layout they sit inside those containers.
    ''' </summary>
    Friend Sub bunkatu2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SplitContainer1.Visible = True
        WebBrowser2.Visible = False
        WebBrowser1.Parent = SplitContainer1.Panel1
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser4.Visible = False
        WebBrowser3.Visible = True

        WebBrowser3.Parent = SplitContainer1.Panel2
        WebBrowser3.Dock = DockStyle.Fill
        SplitContainer2.Visible = False
        SplitContainer3.Visible = False
    End Sub
    ''' <summary>
    ''' Four-pane layout: WebBrowser1 and WebBrowser3 go back into the first panels of
    ''' SplitContainer2 and SplitContainer3. Dock is not set here, so each pane keeps the Dock value
    ''' it already had.
    ''' </summary>
    Friend Sub bunkatu4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SplitContainer1.Visible = True
        SplitContainer2.Visible = True
        SplitContainer3.Visible = True

        WebBrowser2.Visible = True
        WebBrowser1.Parent = SplitContainer2.Panel1

        WebBrowser3.Visible = True
        WebBrowser3.Parent = SplitContainer3.Panel1

        WebBrowser4.Visible = True

    End Sub
    Friend Sub bunkatunashi(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' WebBrowser1 is moved onto the form before SplitContainer1 is hidden, because it would
        ' otherwise be hidden along with the container. It is brought to the front so that it
        ' fills the space below the menu, not the whole form behind it.
        WebBrowser1.Parent = Me
        WebBrowser1.BringToFront()
        WebBrowser2.Visible = False
        WebBrowser3.Visible = False
        WebBrowser4.Visible = False
        SplitContainer1.Visible = False
    End Sub

    Private Sub WebBrowser1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.Load

    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub 分割無しToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 分割無しToolStripMenuItem.Click
        Try
            ' This handler logs before showing the message, while the other handlers show the
            ' message first.
            bunkatunashi(sender, e)
        Catch exp As Exception
            WriteLog(exp.Message)
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub 二分割ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 二分割ToolStripMenuItem.Click
        Try
            bunkatu2(sender, e)
        Catch exp As Exception

            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try
    End Sub

    Private Sub 四分割ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 分割ToolStripMenuItem.Click
        Try
            bunkatu4(sender, e)
        Catch exp As Exception

            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try
    End Sub

    Private Sub BモードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BモードToolStripMenuItem.Click
        Try
            ' Switching to one pane first makes WebBrowser1 the only visible browser before it
            ' loads the B-mode address.
            bunkatunashi(sender, e)
            WebBrowser1.WebBrowser1.Navigate(BModeURL)
        Catch exp As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try
    End Sub

    Private Sub Bモード編集ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bモード編集ToolStripMenuItem.Click
        Try
            ' Each click creates a new modeless Form2, so several can be open at once. Setting
            ' Owner keeps them above this form and minimizes them along with it.
            Dim editForm As New Form2
            editForm.Owner = Me
            editForm.Show()
        Catch exp As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try


    End Sub

    Private Sub プロパティToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プロパティToolStripMenuItem.Click
        Try
            ' Shows the version information in an information box.
            MsgBox("Hiro Sato 2011" & vbCrLf & "なうざー2011" & vbCrLf & "Ver 1.00", MsgBoxStyle.Information)
        Catch exp As Exception
            MsgBox("エラーが出ました。製作者に連絡してください。" & vbCrLf & "メール：author@mail.example" & vbCrLf & "エラー詳細：" & exp.Message, MsgBoxStyle.Exclamation)
            WriteLog(exp.Message)
        End Try

    End Sub
End Class
