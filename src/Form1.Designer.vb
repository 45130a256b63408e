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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CreateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewSongToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeletedSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SongBankFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToFacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToTwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFromToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewTopicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatsNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportErrorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitDallavexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenSongToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSongToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToFacebookToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToTwitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToMailRecipientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenContainingFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Title = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Created2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Inspiration = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Album = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Lyrics = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Audio = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.Color.Silver
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.glassstrip
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(79, 299)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(647, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(89, 17)
        Me.ToolStripStatusLabel4.Text = "Currently Using"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel5.Text = "0 Bytes"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(68, 17)
        Me.ToolStripStatusLabel6.Text = "Of Memory"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(123, 17)
        Me.ToolStripStatusLabel1.Text = "Program Currenly Using "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripStatusLabel2.Text = "0 Bytes"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(58, 17)
        Me.ToolStripStatusLabel3.Text = "of Memory"
        '
        'CreateToolStripMenuItem
        '
        Me.CreateToolStripMenuItem.Name = "CreateToolStripMenuItem"
        Me.CreateToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.CreateToolStripMenuItem.Text = "File"
        '
        'NewSongToolStripMenuItem
        '
        Me.NewSongToolStripMenuItem.Name = "NewSongToolStripMenuItem"
        Me.NewSongToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.NewSongToolStripMenuItem.Text = "New Song"
        '
        'OpenSelectedToolStripMenuItem
        '
        Me.OpenSelectedToolStripMenuItem.Name = "OpenSelectedToolStripMenuItem"
        Me.OpenSelectedToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.OpenSelectedToolStripMenuItem.Text = "Open Selected"
        '
        'DeletedSelectedToolStripMenuItem
        '
        Me.DeletedSelectedToolStripMenuItem.Name = "DeletedSelectedToolStripMenuItem"
        Me.DeletedSelectedToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.DeletedSelectedToolStripMenuItem.Text = "Deleted Selected"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ImportFromToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(79, 321)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "Menu"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextFileToolStripMenuItem, Me.SongBankFileToolStripMenuItem, Me.ToolStripSeparator1, Me.ToFacebookToolStripMenuItem, Me.ToTwitterToolStripMenuItem, Me.EmailToolStripMenuItem})
        Me.ExportToolStripMenuItem.Enabled = False
        Me.ExportToolStripMenuItem.Image = CType(resources.GetObject("ExportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.ExportToolStripMenuItem.Text = "Export..."
        '
        'TextFileToolStripMenuItem
        '
        Me.TextFileToolStripMenuItem.Image = CType(resources.GetObject("TextFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TextFileToolStripMenuItem.Name = "TextFileToolStripMenuItem"
        Me.TextFileToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.TextFileToolStripMenuItem.Text = "To Text File"
        '
        'SongBankFileToolStripMenuItem
        '
        Me.SongBankFileToolStripMenuItem.Image = CType(resources.GetObject("SongBankFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SongBankFileToolStripMenuItem.Name = "SongBankFileToolStripMenuItem"
        Me.SongBankFileToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.SongBankFileToolStripMenuItem.Text = "To Song Bank File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(155, 6)
        '
        'ToFacebookToolStripMenuItem
        '
        Me.ToFacebookToolStripMenuItem.Image = CType(resources.GetObject("ToFacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToFacebookToolStripMenuItem.Name = "ToFacebookToolStripMenuItem"
        Me.ToFacebookToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ToFacebookToolStripMenuItem.Text = "To Facebook"
        '
        'ToTwitterToolStripMenuItem
        '
        Me.ToTwitterToolStripMenuItem.Image = CType(resources.GetObject("ToTwitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToTwitterToolStripMenuItem.Name = "ToTwitterToolStripMenuItem"
        Me.ToTwitterToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ToTwitterToolStripMenuItem.Text = "To Twitter"
        Me.ToTwitterToolStripMenuItem.Visible = False
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.Image = CType(resources.GetObject("EmailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EmailToolStripMenuItem.Text = "To Email"
        '
        'ImportFromToolStripMenuItem
        '
        Me.ImportFromToolStripMenuItem.Image = CType(resources.GetObject("ImportFromToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportFromToolStripMenuItem.Name = "ImportFromToolStripMenuItem"
        Me.ImportFromToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.ImportFromToolStripMenuItem.Text = "Import"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewTopicsToolStripMenuItem, Me.WhatsNewToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ToolStripSeparator2, Me.CheckForUpdatesToolStripMenuItem, Me.ReportErrorToolStripMenuItem1, Me.VisitDallavexToolStripMenuItem, Me.ToolStripSeparator3, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.HelpToolStripMenuItem.Text = "Options"
        '
        'ViewTopicsToolStripMenuItem
        '
        Me.ViewTopicsToolStripMenuItem.Image = CType(resources.GetObject("ViewTopicsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewTopicsToolStripMenuItem.Name = "ViewTopicsToolStripMenuItem"
        Me.ViewTopicsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ViewTopicsToolStripMenuItem.Text = "Help Topics"
        '
        'WhatsNewToolStripMenuItem
        '
        Me.WhatsNewToolStripMenuItem.Image = CType(resources.GetObject("WhatsNewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WhatsNewToolStripMenuItem.Name = "WhatsNewToolStripMenuItem"
        Me.WhatsNewToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.WhatsNewToolStripMenuItem.Text = "What's New"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(162, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Image = CType(resources.GetObject("CheckForUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'ReportErrorToolStripMenuItem1
        '
        Me.ReportErrorToolStripMenuItem1.Image = CType(resources.GetObject("ReportErrorToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ReportErrorToolStripMenuItem1.Name = "ReportErrorToolStripMenuItem1"
        Me.ReportErrorToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.ReportErrorToolStripMenuItem1.Text = "Report Error"
        '
        'VisitDallavexToolStripMenuItem
        '
        Me.VisitDallavexToolStripMenuItem.Image = CType(resources.GetObject("VisitDallavexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisitDallavexToolStripMenuItem.Name = "VisitDallavexToolStripMenuItem"
        Me.VisitDallavexToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.VisitDallavexToolStripMenuItem.Text = "Visit Dallavex"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(162, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AboutToolStripMenuItem.Text = "About Song Bank"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "*.txt"
        Me.SaveFileDialog1.Filter = "Text File|*.txt"
        Me.SaveFileDialog1.OverwritePrompt = False
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.FileName = "*.sb"
        Me.SaveFileDialog2.Filter = "Song Bank File|*.sb"
        Me.SaveFileDialog2.OverwritePrompt = False
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.ForeColor = System.Drawing.Color.DarkGray
        Me.TextBox2.Location = New System.Drawing.Point(79, 280)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(647, 20)
        Me.TextBox2.TabIndex = 10
        Me.TextBox2.Tag = "Type a song title or lyrics here then press enter to open"
        Me.TextBox2.Text = "Type a song title or lyrics here then press enter to open"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 73)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(3, 238)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(70, 73)
        Me.Panel1.TabIndex = 15
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.sb"
        Me.OpenFileDialog1.Filter = "Song Bank File | *.sb"
        Me.OpenFileDialog1.Multiselect = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Press Enter to Open"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSongToolStripMenuItem, Me.DeleteSongToolStripMenuItem, Me.SendToolStripMenuItem, Me.OpenContainingFolderToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(202, 92)
        '
        'OpenSongToolStripMenuItem
        '
        Me.OpenSongToolStripMenuItem.Name = "OpenSongToolStripMenuItem"
        Me.OpenSongToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.OpenSongToolStripMenuItem.Text = "Open Song"
        '
        'DeleteSongToolStripMenuItem
        '
        Me.DeleteSongToolStripMenuItem.Name = "DeleteSongToolStripMenuItem"
        Me.DeleteSongToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.DeleteSongToolStripMenuItem.Text = "Delete Song"
        '
        'SendToolStripMenuItem
        '
        Me.SendToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToFacebookToolStripMenuItem1, Me.ToTwitterToolStripMenuItem1, Me.ToMailRecipientToolStripMenuItem})
        Me.SendToolStripMenuItem.Name = "SendToolStripMenuItem"
        Me.SendToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.SendToolStripMenuItem.Text = "Send..."
        '
        'ToFacebookToolStripMenuItem1
        '
        Me.ToFacebookToolStripMenuItem1.Image = CType(resources.GetObject("ToFacebookToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToFacebookToolStripMenuItem1.Name = "ToFacebookToolStripMenuItem1"
        Me.ToFacebookToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.ToFacebookToolStripMenuItem1.Text = "To Facebook"
        '
        'ToTwitterToolStripMenuItem1
        '
        Me.ToTwitterToolStripMenuItem1.Image = CType(resources.GetObject("ToTwitterToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToTwitterToolStripMenuItem1.Name = "ToTwitterToolStripMenuItem1"
        Me.ToTwitterToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.ToTwitterToolStripMenuItem1.Text = "To Twitter"
        Me.ToTwitterToolStripMenuItem1.Visible = False
        '
        'ToMailRecipientToolStripMenuItem
        '
        Me.ToMailRecipientToolStripMenuItem.Image = CType(resources.GetObject("ToMailRecipientToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToMailRecipientToolStripMenuItem.Name = "ToMailRecipientToolStripMenuItem"
        Me.ToMailRecipientToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ToMailRecipientToolStripMenuItem.Text = "To Mail Recipient"
        '
        'OpenContainingFolderToolStripMenuItem
        '
        Me.OpenContainingFolderToolStripMenuItem.Name = "OpenContainingFolderToolStripMenuItem"
        Me.OpenContainingFolderToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.OpenContainingFolderToolStripMenuItem.Text = "Open Containing Folder"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackgroundImage = My.Resources.Resources._386_tile_WatercolorPaper
        Me.ListView1.BackgroundImageTiled = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Title, Me.Created2, Me.Inspiration, Me.Album, Me.Lyrics, Me.Audio})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "listfont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ListView1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "listcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ListView1.Font = My.MySettings.Default.listfont
        Me.ListView1.ForeColor = My.MySettings.Default.listcolor
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(79, 0)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(647, 281)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 4
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Title
        '
        Me.Title.Text = "Name"
        Me.Title.Width = 102
        '
        'Created2
        '
        Me.Created2.Text = "Date"
        Me.Created2.Width = 67
        '
        'Inspiration
        '
        Me.Inspiration.Text = "Inspiration"
        Me.Inspiration.Width = 129
        '
        'Album
        '
        Me.Album.Text = "Album"
        '
        'Lyrics
        '
        Me.Lyrics.Text = "Lyrics"
        Me.Lyrics.Width = 172
        '
        'Audio
        '
        Me.Audio.Text = "Audio"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImage = My.Resources.Resources.glassstrip
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(726, 321)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ListView1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Song Bank"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CreateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSongToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeletedSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Title As System.Windows.Forms.ColumnHeader
    Friend WithEvents Created2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Inspiration As System.Windows.Forms.ColumnHeader
    Friend WithEvents Lyrics As System.Windows.Forms.ColumnHeader
    Friend WithEvents Audio As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImportFromToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SongBankFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReportErrorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Album As System.Windows.Forms.ColumnHeader
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToFacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToTwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenSongToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSongToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToFacebookToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToTwitterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToMailRecipientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenContainingFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatsNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VisitDallavexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewTopicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

End Class
