Imports ウェブブラウザー四分割
Imports Program = ウェブブラウザー四分割.My

Public Class Form1Tests

    ''' <summary>
    ''' Checks that all four NBC panes are visible; it is used after load and again after switching
    ''' back to four panes.
    ''' </summary>
    Private Shared Sub AssertAllPanesVisible(ByVal form As Form1)
        For Each pane As NBC In {form.WebBrowser1, form.WebBrowser2, form.WebBrowser3, form.WebBrowser4}
            Assert.True(pane.Visible)
        Next
    End Sub

    <Fact>
    Public Sub LoadSplitsEachContainerInHalfAndShowsFourPanes()
        Using form As New Form1
            form.Show()
            ' Loading is expected to split each container in half, SplitContainer2 and 3 by height
            ' and SplitContainer1 by width. CInt rounds halves to even, so a height of 301 gives
            ' 150.5, which becomes 150.
            Assert.Equal(CInt(form.SplitContainer3.Height / 2), form.SplitContainer3.SplitterDistance)
            Assert.Equal(CInt(form.SplitContainer2.Height / 2), form.SplitContainer2.SplitterDistance)
            Assert.Equal(CInt(form.SplitContainer1.Width / 2), form.SplitContainer1.SplitterDistance)
            AssertAllPanesVisible(form)
        End Using
    End Sub

    <Fact>
    Public Sub MenusSwitchBetweenOneTwoAndFourPanes()
        Using form As New Form1
            form.Show()

            ' In single-pane mode, WebBrowser1 should sit directly on the form, just below the
            ' menu strip, and the other three panes should be hidden.
            form.分割無しToolStripMenuItem.PerformClick()
            Assert.Same(form, form.WebBrowser1.Parent)
            Assert.Equal(form.MenuStrip1.Bottom, form.WebBrowser1.Top)
            Assert.True(form.WebBrowser1.Visible)
            Assert.False(form.WebBrowser2.Visible)
            Assert.False(form.WebBrowser3.Visible)
            Assert.False(form.WebBrowser4.Visible)

            ' In two-pane mode, WebBrowser1 and WebBrowser3 should sit side by side in the two
            ' panels of SplitContainer1.
            form.二分割ToolStripMenuItem.PerformClick()
            Assert.Same(form.SplitContainer1.Panel1, form.WebBrowser1.Parent)
            Assert.Same(form.SplitContainer1.Panel2, form.WebBrowser3.Parent)
            Assert.True(form.WebBrowser1.Visible)
            Assert.True(form.WebBrowser3.Visible)
            Assert.False(form.WebBrowser2.Visible)
            Assert.False(form.WebBrowser4.Visible)

            ' Going back to four panes should return panes 1 and 3 to the top panels of the two
            ' inner containers.
            form.分割ToolStripMenuItem.PerformClick()
            Assert.Same(form.SplitContainer2.Panel1, form.WebBrowser1.Parent)
            Assert.Same(form.SplitContainer3.Panel1, form.WebBrowser3.Parent)
            AssertAllPanesVisible(form)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomBeforeAnyPageShowsTheErrorInsteadOfEscaping()
        Dim dialog As Form = Nothing
        ' A modal error box would block PerformClick. The timer ticks every 200 ms inside the
        ' message loop that the box runs, so it can record the modal form and close it.
        Using form As New Form1, closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open.Modal Then dialog = open
                                        Next
                                        If dialog IsNot Nothing Then dialog.Close()
                                    End Sub
            form.Show()
            closer.Start()
            ' No page has been loaded yet, so the zoom command fails. The test passes only if that
            ' failure shows up as a modal dialog rather than an exception thrown out of
            ' PerformClick.
            form.WebBrowser1.ToolStripMenuItem_zoom100.PerformClick()
            Assert.NotNull(dialog)
        End Using
    End Sub

    <Fact>
    Public Sub LoadTakesTheSavedBModeAddress()
        ' BURL is saved here and restored in Finally. Save is never called in this test, so only
        ' the in-memory value changes.
        Dim saved As String = Program.MySettings.Default.BURL
        Try
            Program.MySettings.Default.BURL = "http://example.org/saved"
            Using form As New Form1
                form.Show()
                Assert.Equal("http://example.org/saved", form.BModeURL)
            End Using
        Finally
            Program.MySettings.Default.BURL = saved
        End Try
    End Sub

    <Fact>
    Public Sub EditorOpensWithTheSavedAddressAndSavesANewOne()
        Dim saved As String = Program.MySettings.Default.BURL
        ' The test uses the default instance because Form2 writes Form1.BModeURL, and the test
        ' reads that value back from this same instance.
        Dim main As Form1 = Program.MyProject.Forms.Form1
        Try
            main.Show()
            main.Bモード編集ToolStripMenuItem.PerformClick()
            ' The editor is expected to open as a form owned by main, so it is the first entry in
            ' OwnedForms.
            Dim editor As Form2 = DirectCast(main.OwnedForms(0), Form2)
            Assert.Equal(saved, editor.TextBox1.Text)

            editor.TextBox1.Text = "http://example.org/edited"
            editor.Button1.PerformClick()
            Assert.Equal("http://example.org/edited", Program.MySettings.Default.BURL)
            Assert.Equal("http://example.org/edited", main.BModeURL)
            Assert.True(editor.IsDisposed)
        Finally
            ' Restoring the old value and saving again undoes the Save that Button1 performed.
            Program.MySettings.Default.BURL = saved
            Program.MySettings.Default.Save()
            main.Close()
        End Try
    End Sub

End Class
