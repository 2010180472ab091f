<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RalsaVel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RalsaVel))
        Me.RalsaVelToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RalsaVelToolStripDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OnTopForNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscussionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddTabToolStripDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MySpaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FriendsterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkedInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlickrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BehanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BloggerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassMatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeviantArtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlixsterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMeemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TechnoratiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TumblrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VimeoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VirbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.APIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookAPIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MySpaceAPIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterAPIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseTabToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ForwardToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PeltetoTabControl = New System.Windows.Forms.TabControl()
        Me.HomeTabPage = New System.Windows.Forms.TabPage()
        Me.RalsaVelNotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.RalsaVelToolStrip.SuspendLayout()
        Me.PeltetoTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'RalsaVelToolStrip
        '
        Me.RalsaVelToolStrip.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RalsaVelToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.RalsaVelToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RalsaVelToolStripDropDownButton, Me.ToolStripSeparator5, Me.AddTabToolStripDropDownButton, Me.CloseTabToolStripButton, Me.ToolStripSeparator9, Me.BackToolStripButton, Me.ForwardToolStripButton, Me.RefreshToolStripButton})
        Me.RalsaVelToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.RalsaVelToolStrip.Name = "RalsaVelToolStrip"
        Me.RalsaVelToolStrip.Size = New System.Drawing.Size(444, 37)
        Me.RalsaVelToolStrip.TabIndex = 0
        Me.RalsaVelToolStrip.Text = "Pelteto! lite"
        '
        'RalsaVelToolStripDropDownButton
        '
        Me.RalsaVelToolStripDropDownButton.AutoToolTip = False
        Me.RalsaVelToolStripDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopForNowToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseTabToolStripMenuItem, Me.ToolStripSeparator4, Me.UpdatesToolStripMenuItem, Me.HelpToolStripMenuItem, Me.AboutToolStripMenuItem, Me.DiscussionsToolStripMenuItem, Me.ToolStripSeparator7, Me.ExitToolStripMenuItem})
        Me.RalsaVelToolStripDropDownButton.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RalsaVelToolStripDropDownButton.Image = CType(resources.GetObject("RalsaVelToolStripDropDownButton.Image"), System.Drawing.Image)
        Me.RalsaVelToolStripDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RalsaVelToolStripDropDownButton.Name = "RalsaVelToolStripDropDownButton"
        Me.RalsaVelToolStripDropDownButton.Size = New System.Drawing.Size(52, 34)
        Me.RalsaVelToolStripDropDownButton.Text = "Home"
        Me.RalsaVelToolStripDropDownButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RalsaVelToolStripDropDownButton.ToolTipText = "Anything Else?"
        '
        'OnTopForNowToolStripMenuItem
        '
        Me.OnTopForNowToolStripMenuItem.CheckOnClick = True
        Me.OnTopForNowToolStripMenuItem.Name = "OnTopForNowToolStripMenuItem"
        Me.OnTopForNowToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.OnTopForNowToolStripMenuItem.Text = "On Top For Now"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(163, 6)
        '
        'CloseTabToolStripMenuItem
        '
        Me.CloseTabToolStripMenuItem.Image = CType(resources.GetObject("CloseTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseTabToolStripMenuItem.Name = "CloseTabToolStripMenuItem"
        Me.CloseTabToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.CloseTabToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.CloseTabToolStripMenuItem.Text = "Close Tab"
        Me.CloseTabToolStripMenuItem.ToolTipText = "Close Tab - Close The Currently Selected Tab"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(163, 6)
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Image = CType(resources.GetObject("UpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UpdatesToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.UpdatesToolStripMenuItem.Text = "Updates"
        Me.UpdatesToolStripMenuItem.ToolTipText = "Updates - Check This Sometimes..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DiscussionsToolStripMenuItem
        '
        Me.DiscussionsToolStripMenuItem.Image = CType(resources.GetObject("DiscussionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiscussionsToolStripMenuItem.Name = "DiscussionsToolStripMenuItem"
        Me.DiscussionsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DiscussionsToolStripMenuItem.Text = "Discussions"
        Me.DiscussionsToolStripMenuItem.ToolTipText = "Discussions - Need To Ask A Question?"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(163, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        Me.ExitToolStripMenuItem.ToolTipText = "Exit - Close All Tabs And Exit"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 37)
        '
        'AddTabToolStripDropDownButton
        '
        Me.AddTabToolStripDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookToolStripMenuItem, Me.MySpaceToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.ToolStripSeparator8, Me.BeboToolStripMenuItem, Me.FriendsterToolStripMenuItem, Me.LinkedInToolStripMenuItem, Me.FlickrToolStripMenuItem, Me.LastFMToolStripMenuItem, Me.ToolStripSeparator6, Me.BehanceToolStripMenuItem, Me.BloggerToolStripMenuItem, Me.ClassMatesToolStripMenuItem, Me.DeviantArtToolStripMenuItem, Me.FlixsterToolStripMenuItem, Me.IMeemToolStripMenuItem, Me.NingToolStripMenuItem, Me.TechnoratiToolStripMenuItem, Me.TumblrToolStripMenuItem, Me.VimeoToolStripMenuItem, Me.VirbToolStripMenuItem, Me.ToolStripSeparator2, Me.APIToolStripMenuItem})
        Me.AddTabToolStripDropDownButton.Image = CType(resources.GetObject("AddTabToolStripDropDownButton.Image"), System.Drawing.Image)
        Me.AddTabToolStripDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddTabToolStripDropDownButton.Name = "AddTabToolStripDropDownButton"
        Me.AddTabToolStripDropDownButton.Size = New System.Drawing.Size(67, 34)
        Me.AddTabToolStripDropDownButton.Text = "Add Tab"
        Me.AddTabToolStripDropDownButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Image = CType(resources.GetObject("FacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'MySpaceToolStripMenuItem
        '
        Me.MySpaceToolStripMenuItem.Image = CType(resources.GetObject("MySpaceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MySpaceToolStripMenuItem.Name = "MySpaceToolStripMenuItem"
        Me.MySpaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MySpaceToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MySpaceToolStripMenuItem.Text = "MySpace"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Image = CType(resources.GetObject("TwitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(165, 6)
        '
        'BeboToolStripMenuItem
        '
        Me.BeboToolStripMenuItem.Image = CType(resources.GetObject("BeboToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeboToolStripMenuItem.Name = "BeboToolStripMenuItem"
        Me.BeboToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BeboToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BeboToolStripMenuItem.Text = "Bebo"
        '
        'FriendsterToolStripMenuItem
        '
        Me.FriendsterToolStripMenuItem.Image = CType(resources.GetObject("FriendsterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FriendsterToolStripMenuItem.Name = "FriendsterToolStripMenuItem"
        Me.FriendsterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.FriendsterToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FriendsterToolStripMenuItem.Text = "Friendster"
        '
        'LinkedInToolStripMenuItem
        '
        Me.LinkedInToolStripMenuItem.Image = CType(resources.GetObject("LinkedInToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LinkedInToolStripMenuItem.Name = "LinkedInToolStripMenuItem"
        Me.LinkedInToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LinkedInToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.LinkedInToolStripMenuItem.Text = "LinkedIn"
        '
        'FlickrToolStripMenuItem
        '
        Me.FlickrToolStripMenuItem.Image = CType(resources.GetObject("FlickrToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FlickrToolStripMenuItem.Name = "FlickrToolStripMenuItem"
        Me.FlickrToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.FlickrToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FlickrToolStripMenuItem.Text = "Flickr"
        '
        'LastFMToolStripMenuItem
        '
        Me.LastFMToolStripMenuItem.Image = CType(resources.GetObject("LastFMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LastFMToolStripMenuItem.Name = "LastFMToolStripMenuItem"
        Me.LastFMToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.LastFMToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.LastFMToolStripMenuItem.Text = "Last.FM"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(165, 6)
        '
        'BehanceToolStripMenuItem
        '
        Me.BehanceToolStripMenuItem.Image = CType(resources.GetObject("BehanceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BehanceToolStripMenuItem.Name = "BehanceToolStripMenuItem"
        Me.BehanceToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BehanceToolStripMenuItem.Text = "Behance"
        '
        'BloggerToolStripMenuItem
        '
        Me.BloggerToolStripMenuItem.Image = CType(resources.GetObject("BloggerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BloggerToolStripMenuItem.Name = "BloggerToolStripMenuItem"
        Me.BloggerToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BloggerToolStripMenuItem.Text = "Blogger"
        '
        'ClassMatesToolStripMenuItem
        '
        Me.ClassMatesToolStripMenuItem.Image = CType(resources.GetObject("ClassMatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClassMatesToolStripMenuItem.Name = "ClassMatesToolStripMenuItem"
        Me.ClassMatesToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ClassMatesToolStripMenuItem.Text = "ClassMates"
        '
        'DeviantArtToolStripMenuItem
        '
        Me.DeviantArtToolStripMenuItem.Image = CType(resources.GetObject("DeviantArtToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeviantArtToolStripMenuItem.Name = "DeviantArtToolStripMenuItem"
        Me.DeviantArtToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DeviantArtToolStripMenuItem.Text = "DeviantArt"
        '
        'FlixsterToolStripMenuItem
        '
        Me.FlixsterToolStripMenuItem.Image = CType(resources.GetObject("FlixsterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FlixsterToolStripMenuItem.Name = "FlixsterToolStripMenuItem"
        Me.FlixsterToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FlixsterToolStripMenuItem.Text = "Flixster"
        '
        'IMeemToolStripMenuItem
        '
        Me.IMeemToolStripMenuItem.Image = CType(resources.GetObject("IMeemToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IMeemToolStripMenuItem.Name = "IMeemToolStripMenuItem"
        Me.IMeemToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.IMeemToolStripMenuItem.Text = "iMeem"
        '
        'NingToolStripMenuItem
        '
        Me.NingToolStripMenuItem.Image = CType(resources.GetObject("NingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NingToolStripMenuItem.Name = "NingToolStripMenuItem"
        Me.NingToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.NingToolStripMenuItem.Text = "Ning"
        '
        'TechnoratiToolStripMenuItem
        '
        Me.TechnoratiToolStripMenuItem.Image = CType(resources.GetObject("TechnoratiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TechnoratiToolStripMenuItem.Name = "TechnoratiToolStripMenuItem"
        Me.TechnoratiToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.TechnoratiToolStripMenuItem.Text = "Technorati"
        '
        'TumblrToolStripMenuItem
        '
        Me.TumblrToolStripMenuItem.Image = CType(resources.GetObject("TumblrToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TumblrToolStripMenuItem.Name = "TumblrToolStripMenuItem"
        Me.TumblrToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.TumblrToolStripMenuItem.Text = "Tumblr"
        '
        'VimeoToolStripMenuItem
        '
        Me.VimeoToolStripMenuItem.Image = CType(resources.GetObject("VimeoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VimeoToolStripMenuItem.Name = "VimeoToolStripMenuItem"
        Me.VimeoToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.VimeoToolStripMenuItem.Text = "Vimeo"
        '
        'VirbToolStripMenuItem
        '
        Me.VirbToolStripMenuItem.Image = CType(resources.GetObject("VirbToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VirbToolStripMenuItem.Name = "VirbToolStripMenuItem"
        Me.VirbToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.VirbToolStripMenuItem.Text = "Virb"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(165, 6)
        '
        'APIToolStripMenuItem
        '
        Me.APIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookAPIToolStripMenuItem, Me.MySpaceAPIToolStripMenuItem, Me.TwitterAPIToolStripMenuItem})
        Me.APIToolStripMenuItem.Image = CType(resources.GetObject("APIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.APIToolStripMenuItem.Name = "APIToolStripMenuItem"
        Me.APIToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.APIToolStripMenuItem.Text = "API"
        '
        'FacebookAPIToolStripMenuItem
        '
        Me.FacebookAPIToolStripMenuItem.Image = CType(resources.GetObject("FacebookAPIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FacebookAPIToolStripMenuItem.Name = "FacebookAPIToolStripMenuItem"
        Me.FacebookAPIToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.FacebookAPIToolStripMenuItem.Text = "Facebook API"
        '
        'MySpaceAPIToolStripMenuItem
        '
        Me.MySpaceAPIToolStripMenuItem.Image = CType(resources.GetObject("MySpaceAPIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MySpaceAPIToolStripMenuItem.Name = "MySpaceAPIToolStripMenuItem"
        Me.MySpaceAPIToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.MySpaceAPIToolStripMenuItem.Text = "MySpace API"
        '
        'TwitterAPIToolStripMenuItem
        '
        Me.TwitterAPIToolStripMenuItem.Image = CType(resources.GetObject("TwitterAPIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TwitterAPIToolStripMenuItem.Name = "TwitterAPIToolStripMenuItem"
        Me.TwitterAPIToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.TwitterAPIToolStripMenuItem.Text = "Twitter API"
        '
        'CloseTabToolStripButton
        '
        Me.CloseTabToolStripButton.Image = CType(resources.GetObject("CloseTabToolStripButton.Image"), System.Drawing.Image)
        Me.CloseTabToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseTabToolStripButton.Name = "CloseTabToolStripButton"
        Me.CloseTabToolStripButton.Size = New System.Drawing.Size(64, 34)
        Me.CloseTabToolStripButton.Text = "Close Tab"
        Me.CloseTabToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CloseTabToolStripButton.ToolTipText = "Close Tab (Del)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 37)
        '
        'BackToolStripButton
        '
        Me.BackToolStripButton.Image = CType(resources.GetObject("BackToolStripButton.Image"), System.Drawing.Image)
        Me.BackToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackToolStripButton.Name = "BackToolStripButton"
        Me.BackToolStripButton.Size = New System.Drawing.Size(36, 34)
        Me.BackToolStripButton.Text = "Back"
        Me.BackToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ForwardToolStripButton
        '
        Me.ForwardToolStripButton.Image = CType(resources.GetObject("ForwardToolStripButton.Image"), System.Drawing.Image)
        Me.ForwardToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ForwardToolStripButton.Name = "ForwardToolStripButton"
        Me.ForwardToolStripButton.Size = New System.Drawing.Size(55, 34)
        Me.ForwardToolStripButton.Text = "Forward"
        Me.ForwardToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'RefreshToolStripButton
        '
        Me.RefreshToolStripButton.Image = CType(resources.GetObject("RefreshToolStripButton.Image"), System.Drawing.Image)
        Me.RefreshToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshToolStripButton.Name = "RefreshToolStripButton"
        Me.RefreshToolStripButton.Size = New System.Drawing.Size(52, 34)
        Me.RefreshToolStripButton.Text = "Refresh"
        Me.RefreshToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PeltetoTabControl
        '
        Me.PeltetoTabControl.Controls.Add(Me.HomeTabPage)
        Me.PeltetoTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PeltetoTabControl.Location = New System.Drawing.Point(0, 37)
        Me.PeltetoTabControl.Name = "PeltetoTabControl"
        Me.PeltetoTabControl.SelectedIndex = 0
        Me.PeltetoTabControl.Size = New System.Drawing.Size(444, 587)
        Me.PeltetoTabControl.TabIndex = 1
        '
        'HomeTabPage
        '
        Me.HomeTabPage.BackgroundImage = CType(resources.GetObject("HomeTabPage.BackgroundImage"), System.Drawing.Image)
        Me.HomeTabPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.HomeTabPage.Location = New System.Drawing.Point(4, 24)
        Me.HomeTabPage.Name = "HomeTabPage"
        Me.HomeTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.HomeTabPage.Size = New System.Drawing.Size(436, 559)
        Me.HomeTabPage.TabIndex = 0
        Me.HomeTabPage.Text = "Home"
        Me.HomeTabPage.UseVisualStyleBackColor = True
        '
        'RalsaVelNotifyIcon
        '
        Me.RalsaVelNotifyIcon.Icon = CType(resources.GetObject("RalsaVelNotifyIcon.Icon"), System.Drawing.Icon)
        Me.RalsaVelNotifyIcon.Text = "Pelteto! Lite is running!"
        Me.RalsaVelNotifyIcon.Visible = True
        '
        'RalsaVel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 624)
        Me.Controls.Add(Me.PeltetoTabControl)
        Me.Controls.Add(Me.RalsaVelToolStrip)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(450, 650)
        Me.Name = "RalsaVel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lite! | 1.1"
        Me.RalsaVelToolStrip.ResumeLayout(False)
        Me.RalsaVelToolStrip.PerformLayout()
        Me.PeltetoTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RalsaVelToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents RalsaVelToolStripDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OnTopForNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeltetoTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddTabToolStripDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CloseTabToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySpaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeboToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FriendsterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkedInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlickrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BloggerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TumblrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VimeoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMeemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VirbToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlixsterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BehanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassMatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeviantArtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TechnoratiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeTabPage As System.Windows.Forms.TabPage
    Friend WithEvents RalsaVelNotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents CloseTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiscussionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents APIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookAPIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySpaceAPIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterAPIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ForwardToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RefreshToolStripButton As System.Windows.Forms.ToolStripButton
End Class
