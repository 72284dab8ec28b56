<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NBC
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.戻るToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.進むToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_zoom30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.戻るToolStripMenuItem, Me.進むToolStripMenuItem, Me.更新ToolStripMenuItem, Me.ZoomToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(381, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '戻るToolStripMenuItem
        '
        Me.戻るToolStripMenuItem.Enabled = False
        Me.戻るToolStripMenuItem.Name = "戻るToolStripMenuItem"
        Me.戻るToolStripMenuItem.Size = New System.Drawing.Size(62, 22)
        Me.戻るToolStripMenuItem.Text = "戻る(&B)"
        '
        '進むToolStripMenuItem
        '
        Me.進むToolStripMenuItem.Enabled = False
        Me.進むToolStripMenuItem.Name = "進むToolStripMenuItem"
        Me.進むToolStripMenuItem.Size = New System.Drawing.Size(63, 22)
        Me.進むToolStripMenuItem.Text = "進む(&G)"
        '
        '更新ToolStripMenuItem
        '
        Me.更新ToolStripMenuItem.Name = "更新ToolStripMenuItem"
        Me.更新ToolStripMenuItem.Size = New System.Drawing.Size(62, 22)
        Me.更新ToolStripMenuItem.Text = "更新(&R)"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_zoom500, Me.ToolStripMenuItem_zoom400, Me.ToolStripMenuItem_zoom300, Me.ToolStripMenuItem_zoom200, Me.ToolStripMenuItem_zoom100, Me.ToolStripMenuItem_zoom75, Me.ToolStripMenuItem_zoom50, Me.ToolStripMenuItem_zoom30})
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(54, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'ToolStripMenuItem_zoom500
        '
        Me.ToolStripMenuItem_zoom500.Name = "ToolStripMenuItem_zoom500"
        Me.ToolStripMenuItem_zoom500.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom500.Text = "500%"
        '
        'ToolStripMenuItem_zoom400
        '
        Me.ToolStripMenuItem_zoom400.Name = "ToolStripMenuItem_zoom400"
        Me.ToolStripMenuItem_zoom400.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom400.Text = "400%"
        '
        'ToolStripMenuItem_zoom300
        '
        Me.ToolStripMenuItem_zoom300.Name = "ToolStripMenuItem_zoom300"
        Me.ToolStripMenuItem_zoom300.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom300.Text = "300%"
        '
        'ToolStripMenuItem_zoom200
        '
        Me.ToolStripMenuItem_zoom200.Name = "ToolStripMenuItem_zoom200"
        Me.ToolStripMenuItem_zoom200.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom200.Text = "200%"
        '
        'ToolStripMenuItem_zoom100
        '
        Me.ToolStripMenuItem_zoom100.Name = "ToolStripMenuItem_zoom100"
        Me.ToolStripMenuItem_zoom100.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom100.Text = "100%"
        '
        'ToolStripMenuItem_zoom75
        '
        Me.ToolStripMenuItem_zoom75.Name = "ToolStripMenuItem_zoom75"
        Me.ToolStripMenuItem_zoom75.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom75.Text = "75%"
        '
        'ToolStripMenuItem_zoom50
        '
        Me.ToolStripMenuItem_zoom50.Name = "ToolStripMenuItem_zoom50"
        Me.ToolStripMenuItem_zoom50.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom50.Text = "50%"
        '
        'ToolStripMenuItem_zoom30
        '
        Me.ToolStripMenuItem_zoom30.Name = "ToolStripMenuItem_zoom30"
        Me.ToolStripMenuItem_zoom30.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_zoom30.Text = "30%"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(3, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(321, 19)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(330, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 19)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Go"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 52)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(375, 237)
        Me.WebBrowser1.TabIndex = 2
        '
        'NBC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "NBC"
        Me.Size = New System.Drawing.Size(381, 292)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 戻るToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 進むToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_zoom30 As System.Windows.Forms.ToolStripMenuItem

End Class
