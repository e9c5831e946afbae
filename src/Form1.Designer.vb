<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.back = New System.Windows.Forms.ToolStripButton()
        Me.forward = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.home = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.UrlTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UrlSearchBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.search = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.google = New System.Windows.Forms.ToolStripButton()
        Me.microsoft = New System.Windows.Forms.ToolStripButton()
        Me.facebook = New System.Windows.Forms.ToolStripButton()
        Me.twitter = New System.Windows.Forms.ToolStripButton()
        Me.youtube = New System.Windows.Forms.ToolStripButton()
        Me.yahoo = New System.Windows.Forms.ToolStripButton()
        Me.ebay = New System.Windows.Forms.ToolStripButton()
        Me.softpedia = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(10, 44)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(927, 355)
        Me.WebBrowser1.TabIndex = 3
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckFileExists = False
        Me.SaveFileDialog1.DefaultExt = "html"
        Me.SaveFileDialog1.Filter = "html files(*.html)|*.html"
        Me.SaveFileDialog1.InitialDirectory = "C:\"
        Me.SaveFileDialog1.RestoreDirectory = True
        Me.SaveFileDialog1.Title = "Save as"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.back, Me.forward, Me.ToolStripSeparator4, Me.home, Me.ToolStripSeparator1, Me.UrlTextBox, Me.ToolStripSeparator2, Me.UrlSearchBox, Me.ToolStripSeparator3, Me.search, Me.ToolStripSeparator5, Me.google, Me.microsoft, Me.facebook, Me.twitter, Me.youtube, Me.yahoo, Me.ebay, Me.softpedia})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(945, 29)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.TabStop = True
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'back
        '
        Me.back.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.back.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.back.ForeColor = System.Drawing.SystemColors.Desktop
        Me.back.Image = My.Resources.Resources.tb_left
        Me.back.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.back.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(29, 26)
        Me.back.Text = "ToolStripButton9"
        Me.back.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'forward
        '
        Me.forward.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.forward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.forward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.forward.ForeColor = System.Drawing.SystemColors.Desktop
        Me.forward.Image = My.Resources.Resources.tb_right
        Me.forward.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.forward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forward.Name = "forward"
        Me.forward.Size = New System.Drawing.Size(29, 26)
        Me.forward.Text = "ToolStripButton10"
        Me.forward.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 29)
        '
        'home
        '
        Me.home.BackColor = System.Drawing.Color.Transparent
        Me.home.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.home.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.home.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.home.ForeColor = System.Drawing.SystemColors.Desktop
        Me.home.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.home.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.home.Name = "home"
        Me.home.Size = New System.Drawing.Size(49, 26)
        Me.home.Text = "Home"
        Me.home.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        'UrlTextBox
        '
        Me.UrlTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.UrlTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.UrlTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UrlTextBox.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlTextBox.Name = "UrlTextBox"
        Me.UrlTextBox.Size = New System.Drawing.Size(350, 29)
        Me.UrlTextBox.TextBox.MinimumSize = New System.Drawing.Size(350, 29)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        'UrlSearchBox
        '
        Me.UrlSearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UrlSearchBox.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlSearchBox.Name = "UrlSearchBox"
        Me.UrlSearchBox.Size = New System.Drawing.Size(175, 29)
        Me.UrlSearchBox.TextBox.MinimumSize = New System.Drawing.Size(175, 29)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 29)
        '
        'search
        '
        Me.search.BackColor = System.Drawing.Color.Transparent
        Me.search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.search.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.search.ForeColor = System.Drawing.SystemColors.Desktop
        Me.search.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.search.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(53, 26)
        Me.search.Text = "Search"
        Me.search.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 29)
        '
        'google
        '
        Me.google.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.google.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.google.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.google.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.google.ForeColor = System.Drawing.SystemColors.Desktop
        Me.google.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.google.Name = "google"
        Me.google.Size = New System.Drawing.Size(50, 26)
        Me.google.Text = "Google"
        Me.google.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'microsoft
        '
        Me.microsoft.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.microsoft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.microsoft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.microsoft.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.microsoft.ForeColor = System.Drawing.SystemColors.Desktop
        Me.microsoft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.microsoft.Name = "microsoft"
        Me.microsoft.Size = New System.Drawing.Size(61, 26)
        Me.microsoft.Text = "Microsoft"
        Me.microsoft.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'facebook
        '
        Me.facebook.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.facebook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.facebook.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.facebook.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.facebook.ForeColor = System.Drawing.SystemColors.Desktop
        Me.facebook.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.facebook.Name = "facebook"
        Me.facebook.Size = New System.Drawing.Size(63, 26)
        Me.facebook.Text = "Facebook"
        Me.facebook.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'twitter
        '
        Me.twitter.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.twitter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.twitter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.twitter.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.twitter.ForeColor = System.Drawing.SystemColors.Desktop
        Me.twitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.twitter.Name = "twitter"
        Me.twitter.Size = New System.Drawing.Size(48, 26)
        Me.twitter.Text = "Twitter"
        Me.twitter.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'youtube
        '
        Me.youtube.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.youtube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.youtube.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.youtube.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.youtube.ForeColor = System.Drawing.SystemColors.Desktop
        Me.youtube.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.youtube.Name = "youtube"
        Me.youtube.Size = New System.Drawing.Size(56, 18)
        Me.youtube.Text = "YouTube"
        Me.youtube.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'yahoo
        '
        Me.yahoo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.yahoo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.yahoo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.yahoo.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yahoo.ForeColor = System.Drawing.SystemColors.Desktop
        Me.yahoo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.yahoo.Name = "yahoo"
        Me.yahoo.Size = New System.Drawing.Size(44, 18)
        Me.yahoo.Text = "Yahoo"
        Me.yahoo.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ebay
        '
        Me.ebay.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ebay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ebay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ebay.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ebay.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ebay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ebay.Name = "ebay"
        Me.ebay.Size = New System.Drawing.Size(37, 18)
        Me.ebay.Text = "eBay"
        Me.ebay.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'softpedia
        '
        Me.softpedia.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.softpedia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.softpedia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.softpedia.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.softpedia.ForeColor = System.Drawing.SystemColors.Desktop
        Me.softpedia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.softpedia.Name = "softpedia"
        Me.softpedia.Size = New System.Drawing.Size(63, 18)
        Me.softpedia.Text = "Softpedia"
        Me.softpedia.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAs, Me.refresh})
        Me.ContextMenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(117, 48)
        '
        'SaveAs
        '
        Me.SaveAs.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SaveAs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveAs.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveAs.Name = "SaveAs"
        Me.SaveAs.Size = New System.Drawing.Size(116, 22)
        Me.SaveAs.Text = "Save As"
        Me.SaveAs.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'refresh
        '
        Me.refresh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.refresh.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refresh.Name = "refresh"
        Me.refresh.Size = New System.Drawing.Size(116, 22)
        Me.refresh.Text = "Refresh"
        Me.refresh.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._88_31_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(945, 413)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Ocean Sky, Developed By Jordan Miles"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents google As System.Windows.Forms.ToolStripButton
    Friend WithEvents microsoft As System.Windows.Forms.ToolStripButton
    Friend WithEvents facebook As System.Windows.Forms.ToolStripButton
    Friend WithEvents twitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents youtube As System.Windows.Forms.ToolStripButton
    Friend WithEvents yahoo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ebay As System.Windows.Forms.ToolStripButton
    Friend WithEvents softpedia As System.Windows.Forms.ToolStripButton
    Friend WithEvents back As System.Windows.Forms.ToolStripButton
    Friend WithEvents forward As System.Windows.Forms.ToolStripButton
    Friend WithEvents home As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UrlTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UrlSearchBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents search As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents refresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAs As System.Windows.Forms.ToolStripMenuItem

End Class
