<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mainwindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mainwindow))
        Me.MainBar = New System.Windows.Forms.PictureBox()
        Me.PageBackwards = New System.Windows.Forms.PictureBox()
        Me.PageForward = New System.Windows.Forms.PictureBox()
        Me.Refresh = New System.Windows.Forms.PictureBox()
        Me.Home = New System.Windows.Forms.PictureBox()
        Me.TorratecSiteButton = New System.Windows.Forms.PictureBox()
        Me.Search = New System.Windows.Forms.PictureBox()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.GlitchBroker = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WebBrowserMain = New System.Windows.Forms.WebBrowser()
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageBackwards, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageForward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Refresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Home, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TorratecSiteButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Search, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainBar
        '
        Me.MainBar.AccessibleDescription = "The Aero bar"
        Me.MainBar.AccessibleName = "Bar"
        Me.MainBar.BackColor = System.Drawing.SystemColors.InfoText
        Me.MainBar.ErrorImage = CType(resources.GetObject("MainBar.ErrorImage"), System.Drawing.Image)
        Me.MainBar.Image = CType(resources.GetObject("MainBar.Image"), System.Drawing.Image)
        Me.MainBar.InitialImage = CType(resources.GetObject("MainBar.InitialImage"), System.Drawing.Image)
        Me.MainBar.Location = New System.Drawing.Point(0, 0)
        Me.MainBar.Name = "MainBar"
        Me.MainBar.Size = New System.Drawing.Size(2178, 75)
        Me.MainBar.TabIndex = 1
        Me.MainBar.TabStop = False
        '
        'PageBackwards
        '
        Me.PageBackwards.AccessibleDescription = "The button that takies you to the previous page"
        Me.PageBackwards.AccessibleName = "Back button"
        Me.PageBackwards.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PageBackwards.ErrorImage = CType(resources.GetObject("PageBackwards.ErrorImage"), System.Drawing.Image)
        Me.PageBackwards.Image = CType(resources.GetObject("PageBackwards.Image"), System.Drawing.Image)
        Me.PageBackwards.InitialImage = CType(resources.GetObject("PageBackwards.InitialImage"), System.Drawing.Image)
        Me.PageBackwards.Location = New System.Drawing.Point(12, 0)
        Me.PageBackwards.Name = "PageBackwards"
        Me.PageBackwards.Size = New System.Drawing.Size(74, 75)
        Me.PageBackwards.TabIndex = 2
        Me.PageBackwards.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PageBackwards, "This Button makes you go to the page before")
        '
        'PageForward
        '
        Me.PageForward.AccessibleDescription = "The button that takes you to the next page"
        Me.PageForward.AccessibleName = "Forward button"
        Me.PageForward.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PageForward.ErrorImage = CType(resources.GetObject("PageForward.ErrorImage"), System.Drawing.Image)
        Me.PageForward.Image = CType(resources.GetObject("PageForward.Image"), System.Drawing.Image)
        Me.PageForward.InitialImage = CType(resources.GetObject("PageForward.InitialImage"), System.Drawing.Image)
        Me.PageForward.Location = New System.Drawing.Point(104, 0)
        Me.PageForward.Name = "PageForward"
        Me.PageForward.Size = New System.Drawing.Size(74, 75)
        Me.PageForward.TabIndex = 3
        Me.PageForward.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PageForward, "This button makes you go to the next page")
        '
        'Refresh
        '
        Me.Refresh.AccessibleDescription = "The button that refreshes the page."
        Me.Refresh.AccessibleName = "Refresh button"
        Me.Refresh.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Refresh.ErrorImage = CType(resources.GetObject("Refresh.ErrorImage"), System.Drawing.Image)
        Me.Refresh.Image = CType(resources.GetObject("Refresh.Image"), System.Drawing.Image)
        Me.Refresh.InitialImage = CType(resources.GetObject("Refresh.InitialImage"), System.Drawing.Image)
        Me.Refresh.Location = New System.Drawing.Point(197, 0)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(74, 75)
        Me.Refresh.TabIndex = 4
        Me.Refresh.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Refresh, "This button refreshes the page")
        '
        'Home
        '
        Me.Home.AccessibleDescription = "The button that puts you on google.com"
        Me.Home.AccessibleName = "Home button"
        Me.Home.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Home.ErrorImage = CType(resources.GetObject("Home.ErrorImage"), System.Drawing.Image)
        Me.Home.Image = CType(resources.GetObject("Home.Image"), System.Drawing.Image)
        Me.Home.InitialImage = CType(resources.GetObject("Home.InitialImage"), System.Drawing.Image)
        Me.Home.Location = New System.Drawing.Point(288, 0)
        Me.Home.Name = "Home"
        Me.Home.Size = New System.Drawing.Size(74, 75)
        Me.Home.TabIndex = 5
        Me.Home.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Home, "This button takes you to google.com")
        '
        'TorratecSiteButton
        '
        Me.TorratecSiteButton.AccessibleDescription = "The button that puts your browzer in the torratec site"
        Me.TorratecSiteButton.AccessibleName = "Torratec button"
        Me.TorratecSiteButton.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TorratecSiteButton.ErrorImage = CType(resources.GetObject("TorratecSiteButton.ErrorImage"), System.Drawing.Image)
        Me.TorratecSiteButton.Image = CType(resources.GetObject("TorratecSiteButton.Image"), System.Drawing.Image)
        Me.TorratecSiteButton.InitialImage = CType(resources.GetObject("TorratecSiteButton.InitialImage"), System.Drawing.Image)
        Me.TorratecSiteButton.Location = New System.Drawing.Point(761, 0)
        Me.TorratecSiteButton.Name = "TorratecSiteButton"
        Me.TorratecSiteButton.Size = New System.Drawing.Size(74, 75)
        Me.TorratecSiteButton.TabIndex = 6
        Me.TorratecSiteButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TorratecSiteButton, "This button puts your browzer in the torratec site")
        '
        'Search
        '
        Me.Search.AccessibleDescription = "The search button"
        Me.Search.AccessibleName = "Search button"
        Me.Search.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Search.ErrorImage = CType(resources.GetObject("Search.ErrorImage"), System.Drawing.Image)
        Me.Search.Image = CType(resources.GetObject("Search.Image"), System.Drawing.Image)
        Me.Search.InitialImage = CType(resources.GetObject("Search.InitialImage"), System.Drawing.Image)
        Me.Search.Location = New System.Drawing.Point(668, 0)
        Me.Search.Name = "Search"
        Me.Search.Size = New System.Drawing.Size(74, 75)
        Me.Search.TabIndex = 7
        Me.Search.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Search, "This is the search button. whatever you typed on the search bar will be searched " &
        "around the web")
        '
        'SearchBox
        '
        Me.SearchBox.AccessibleDescription = "The bar where you search things on the internet"
        Me.SearchBox.AccessibleName = "Search bar"
        Me.SearchBox.Location = New System.Drawing.Point(368, 23)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Size = New System.Drawing.Size(294, 20)
        Me.SearchBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.SearchBox, "this is the search bar")
        '
        'GlitchBroker
        '
        Me.GlitchBroker.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GlitchBroker.Location = New System.Drawing.Point(961, 71)
        Me.GlitchBroker.Name = "GlitchBroker"
        Me.GlitchBroker.Size = New System.Drawing.Size(1217, 1061)
        Me.GlitchBroker.TabIndex = 9
        Me.GlitchBroker.Text = "Button1"
        Me.GlitchBroker.UseVisualStyleBackColor = False
        '
        'WebBrowserMain
        '
        Me.WebBrowserMain.AccessibleDescription = "The main web browzer window"
        Me.WebBrowserMain.AccessibleName = "webrowzer"
        Me.WebBrowserMain.Location = New System.Drawing.Point(1, 73)
        Me.WebBrowserMain.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserMain.Name = "WebBrowserMain"
        Me.WebBrowserMain.Size = New System.Drawing.Size(960, 559)
        Me.WebBrowserMain.TabIndex = 10
        Me.WebBrowserMain.Url = New System.Uri("Https://www.google.com", System.UriKind.Absolute)
        '
        'Mainwindow
        '
        Me.AccessibleDescription = "Search The web! come on what are you waiting for?"
        Me.AccessibleName = "Main window"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(964, 824)
        Me.Controls.Add(Me.WebBrowserMain)
        Me.Controls.Add(Me.GlitchBroker)
        Me.Controls.Add(Me.SearchBox)
        Me.Controls.Add(Me.Search)
        Me.Controls.Add(Me.TorratecSiteButton)
        Me.Controls.Add(Me.Home)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.PageForward)
        Me.Controls.Add(Me.PageBackwards)
        Me.Controls.Add(Me.MainBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Mainwindow"
        Me.Text = "Torratec browzer 32x "
        Me.ToolTip1.SetToolTip(Me, "The main browzer")
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageBackwards, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageForward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Refresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Home, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TorratecSiteButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Search, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainBar As PictureBox
    Friend WithEvents PageBackwards As PictureBox
    Friend WithEvents PageForward As PictureBox
    Friend WithEvents Refresh As PictureBox
    Friend WithEvents Home As PictureBox
    Friend WithEvents TorratecSiteButton As PictureBox
    Friend WithEvents Search As PictureBox
    Friend WithEvents SearchBox As TextBox
    Friend WithEvents GlitchBroker As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents WebBrowserMain As WebBrowser
End Class
