Partial Class MDIParent
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmdAutoReplyEntry As System.Windows.Forms.Button
    Friend WithEvents DeleteAReplyEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.contacttool = New System.Windows.Forms.ToolStripMenuItem
        Me.grouptool = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.inboxtool = New System.Windows.Forms.ToolStripMenuItem
        Me.outboxtool = New System.Windows.Forms.ToolStripMenuItem
        Me.senttool = New System.Windows.Forms.ToolStripMenuItem
        Me.failuretool = New System.Windows.Forms.ToolStripMenuItem
        Me.mnudelinbox = New System.Windows.Forms.ToolStripMenuItem
        Me.mnudeloutbox = New System.Windows.Forms.ToolStripMenuItem
        Me.mnudelsent = New System.Windows.Forms.ToolStripMenuItem
        Me.mnudelfailure = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAReplyEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnusmsdetail = New System.Windows.Forms.ToolStripMenuItem
        Me.SMSDetail2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnudetect = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuoutboxdir = New System.Windows.Forms.ToolStripMenuItem
        Me.manualinboxwebtool = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuinboxtodir = New System.Windows.Forms.ToolStripMenuItem
        Me.mnudeletesms = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuimeiinfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuinit = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnugateway = New System.Windows.Forms.ToolStripMenuItem
        Me.mnusetting = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustartincoming = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustopincoming = New System.Windows.Forms.ToolStripMenuItem
        Me.MapSIMNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuautireply = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuallowed = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuallowedsetting = New System.Windows.Forms.ToolStripMenuItem
        Me.mnunotallowed = New System.Windows.Forms.ToolStripMenuItem
        Me.mnutemplate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnukeyword = New System.Windows.Forms.ToolStripMenuItem
        Me.StudentKeywordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuautoentries = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustartauto = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustopauto = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuautoreplysetting = New System.Windows.Forms.ToolStripMenuItem
        Me.HTTPAPIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HTTPStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuschedule = New System.Windows.Forms.ToolStripMenuItem
        Me.mnucompose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuschentries = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustartsch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustopsch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuforward = New System.Windows.Forms.ToolStripMenuItem
        Me.mnumobileforward = New System.Windows.Forms.ToolStripMenuItem
        Me.mnukeywordforward = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuforwardallowed = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuforwardallowedsetting = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuforwardnotallowed = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustartforward = New System.Windows.Forms.ToolStripMenuItem
        Me.mnustopforward = New System.Windows.Forms.ToolStripMenuItem
        Me.mnusubscribe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnusubsetting = New System.Windows.Forms.ToolStripMenuItem
        Me.mnucategory = New System.Windows.Forms.ToolStripMenuItem
        Me.mnusubinfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnusubcompose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuregister = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuunregister = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuaboutus = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuexit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.startschtool = New System.Windows.Forms.ToolStripButton
        Me.stopschtool = New System.Windows.Forms.ToolStripButton
        Me.startautotool = New System.Windows.Forms.ToolStripButton
        Me.stopautotool = New System.Windows.Forms.ToolStripButton
        Me.startforwardtool = New System.Windows.Forms.ToolStripButton
        Me.stopforwardtool = New System.Windows.Forms.ToolStripButton
        Me.StartResend = New System.Windows.Forms.ToolStripButton
        Me.StopResend = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.messagelabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.Schedulelabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.Autoreplylabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.allolistlabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.Contactslabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblAutoReply = New System.Windows.Forms.Label
        Me.cmdAutoReplyEntry = New System.Windows.Forms.Button
        Me.lblfail = New System.Windows.Forms.Label
        Me.lblsuc = New System.Windows.Forms.Label
        Me.lblout = New System.Windows.Forms.Label
        Me.lblin = New System.Windows.Forms.Label
        Me.cmdschedule = New System.Windows.Forms.Button
        Me.cmdfailure = New System.Windows.Forms.Button
        Me.cmdsent = New System.Windows.Forms.Button
        Me.cmdoutbox = New System.Windows.Forms.Button
        Me.cmdinbox = New System.Windows.Forms.Button
        Me.cmdcompose = New System.Windows.Forms.Button
        Me.cmdcontact = New System.Windows.Forms.Button
        Me.cmdgroup = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.SMSToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ToolsMenu, Me.mnuautireply, Me.HTTPAPIToolStripMenuItem, Me.mnuschedule, Me.mnuforward, Me.mnusubscribe, Me.mnuregister, Me.mnuunregister, Me.mnuaboutus, Me.mnuexit})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.ToolsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1028, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contacttool, Me.grouptool})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(48, 20)
        Me.FileMenu.Text = "Users"
        '
        'contacttool
        '
        Me.contacttool.Image = My.Resources.Resources.Contacts
        Me.contacttool.ImageTransparentColor = System.Drawing.Color.Black
        Me.contacttool.Name = "contacttool"
        Me.contacttool.Size = New System.Drawing.Size(134, 22)
        Me.contacttool.Text = "Contacts"
        '
        'grouptool
        '
        Me.grouptool.Image = My.Resources.Resources.Groups
        Me.grouptool.ImageTransparentColor = System.Drawing.Color.Black
        Me.grouptool.Name = "grouptool"
        Me.grouptool.Size = New System.Drawing.Size(134, 22)
        Me.grouptool.Text = "Groups"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.inboxtool, Me.outboxtool, Me.senttool, Me.failuretool, Me.ToolStripMenuItem2, Me.mnudelinbox, Me.mnudeloutbox, Me.mnudelsent, Me.mnudelfailure, Me.DeleteAReplyEntryToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(76, 20)
        Me.ViewMenu.Text = "My Folders"
        '
        'inboxtool
        '
        Me.inboxtool.Image = My.Resources.Resources.Inbox
        Me.inboxtool.Name = "inboxtool"
        Me.inboxtool.Size = New System.Drawing.Size(200, 22)
        Me.inboxtool.Text = "Inbox"
        '
        'outboxtool
        '
        Me.outboxtool.Image = CType(resources.GetObject("outboxtool.Image"), System.Drawing.Image)
        Me.outboxtool.Name = "outboxtool"
        Me.outboxtool.Size = New System.Drawing.Size(200, 22)
        Me.outboxtool.Text = "Outbox"
        '
        'senttool
        '
        Me.senttool.Image = My.Resources.Resources.Sent
        Me.senttool.Name = "senttool"
        Me.senttool.Size = New System.Drawing.Size(200, 22)
        Me.senttool.Text = "Sent"
        '
        'failuretool
        '
        Me.failuretool.Image = My.Resources.Resources.Failure
        Me.failuretool.Name = "failuretool"
        Me.failuretool.Size = New System.Drawing.Size(200, 22)
        Me.failuretool.Text = "Failure"
        '
        'mnudelinbox
        '
        Me.mnudelinbox.Name = "mnudelinbox"
        Me.mnudelinbox.Size = New System.Drawing.Size(200, 22)
        Me.mnudelinbox.Text = "Delete Inbox"
        '
        'mnudeloutbox
        '
        Me.mnudeloutbox.Name = "mnudeloutbox"
        Me.mnudeloutbox.Size = New System.Drawing.Size(200, 22)
        Me.mnudeloutbox.Text = "Delete Outbox"
        '
        'mnudelsent
        '
        Me.mnudelsent.Name = "mnudelsent"
        Me.mnudelsent.Size = New System.Drawing.Size(200, 22)
        Me.mnudelsent.Text = "Delete Sent"
        '
        'mnudelfailure
        '
        Me.mnudelfailure.Name = "mnudelfailure"
        Me.mnudelfailure.Size = New System.Drawing.Size(200, 22)
        Me.mnudelfailure.Text = "Delete Failure"
        '
        'DeleteAReplyEntryToolStripMenuItem
        '
        Me.DeleteAReplyEntryToolStripMenuItem.Name = "DeleteAReplyEntryToolStripMenuItem"
        Me.DeleteAReplyEntryToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.DeleteAReplyEntryToolStripMenuItem.Text = "Delete A.Reply Entry"
        '
        'SMSToolStripMenuItem
        '
        Me.SMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnusmsdetail, Me.SMSDetail2ToolStripMenuItem, Me.mnudetect, Me.ToolStripMenuItem3, Me.mnuoutboxdir, Me.manualinboxwebtool, Me.mnuinboxtodir, Me.mnudeletesms, Me.mnuimeiinfo, Me.CheckBalanceToolStripMenuItem, Me.mnuinit})
        Me.SMSToolStripMenuItem.Name = "SMSToolStripMenuItem"
        Me.SMSToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.SMSToolStripMenuItem.Text = "SMS"
        '
        'mnusmsdetail
        '
        Me.mnusmsdetail.Name = "mnusmsdetail"
        Me.mnusmsdetail.Size = New System.Drawing.Size(235, 22)
        Me.mnusmsdetail.Text = "SMS Detail1"
        '
        'SMSDetail2ToolStripMenuItem
        '
        Me.SMSDetail2ToolStripMenuItem.Name = "SMSDetail2ToolStripMenuItem"
        Me.SMSDetail2ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SMSDetail2ToolStripMenuItem.Text = "SMS Detail2"
        '
        'mnudetect
        '
        Me.mnudetect.Name = "mnudetect"
        Me.mnudetect.Size = New System.Drawing.Size(235, 22)
        Me.mnudetect.Text = "Detect Devices"
        '
        'mnuoutboxdir
        '
        Me.mnuoutboxdir.Image = My.Resources.Resources.Outbox
        Me.mnuoutboxdir.Name = "mnuoutboxdir"
        Me.mnuoutboxdir.Size = New System.Drawing.Size(235, 22)
        Me.mnuoutboxdir.Text = "Outbox From Directory"
        '
        'manualinboxwebtool
        '
        Me.manualinboxwebtool.Image = CType(resources.GetObject("manualinboxwebtool.Image"), System.Drawing.Image)
        Me.manualinboxwebtool.Name = "manualinboxwebtool"
        Me.manualinboxwebtool.Size = New System.Drawing.Size(235, 22)
        Me.manualinboxwebtool.Text = "Outbox From Web(Manual)"
        '
        'mnuinboxtodir
        '
        Me.mnuinboxtodir.Image = My.Resources.Resources.Inbox
        Me.mnuinboxtodir.Name = "mnuinboxtodir"
        Me.mnuinboxtodir.Size = New System.Drawing.Size(235, 22)
        Me.mnuinboxtodir.Text = "Inbox To Directory"
        '
        'mnudeletesms
        '
        Me.mnudeletesms.Name = "mnudeletesms"
        Me.mnudeletesms.Size = New System.Drawing.Size(235, 22)
        Me.mnudeletesms.Text = "Delete SMS from SIM"
        '
        'CheckBalanceToolStripMenuItem
        '
        Me.CheckBalanceToolStripMenuItem.Name = "CheckBalanceToolStripMenuItem"
        Me.CheckBalanceToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.CheckBalanceToolStripMenuItem.Text = "USSD"
        '
        'mnuimeiinfo
        '
        Me.mnuimeiinfo.Name = "mnuimeiinfo"
        Me.mnuimeiinfo.Size = New System.Drawing.Size(235, 22)
        Me.mnuimeiinfo.Text = "IMEI Count"
        '
        'mnuinit
        '
        Me.mnuinit.Name = "mnuinit"
        Me.mnuinit.Size = New System.Drawing.Size(235, 22)
        Me.mnuinit.Text = "Initialize Modem"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnugateway, Me.mnusetting, Me.MapSIMNumberToolStripMenuItem, Me.ToolStripMenuItem1, Me.mnustartincoming, Me.mnustopincoming})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'mnugateway
        '
        Me.mnugateway.Name = "mnugateway"
        Me.mnugateway.Size = New System.Drawing.Size(210, 22)
        Me.mnugateway.Text = "Gateway Settings"
        '
        'mnusetting
        '
        Me.mnusetting.Name = "mnusetting"
        Me.mnusetting.Size = New System.Drawing.Size(210, 22)
        Me.mnusetting.Text = "Settings"
        '
        'mnustartincoming
        '
        Me.mnustartincoming.Name = "mnustartincoming"
        Me.mnustartincoming.Size = New System.Drawing.Size(210, 22)
        Me.mnustartincoming.Text = "Start Incoming Service"
        '
        'mnustopincoming
        '
        Me.mnustopincoming.Name = "mnustopincoming"
        Me.mnustopincoming.Size = New System.Drawing.Size(210, 22)
        Me.mnustopincoming.Text = "Stop Incoming Service"
        '
        'MapSIMNumberToolStripMenuItem
        '
        Me.MapSIMNumberToolStripMenuItem.Name = "MapSIMNumberToolStripMenuItem"
        Me.MapSIMNumberToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.MapSIMNumberToolStripMenuItem.Text = "Map SIM Number"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(48, 20)
        Me.ToolsMenu.Text = "&Tools"
        Me.ToolsMenu.Visible = False
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'mnuautireply
        '
        Me.mnuautireply.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuallowed, Me.mnuallowedsetting, Me.mnunotallowed, Me.mnutemplate, Me.mnukeyword, Me.StudentKeywordsToolStripMenuItem, Me.mnuautoentries, Me.mnustartauto, Me.mnustopauto, Me.mnuautoreplysetting})
        Me.mnuautireply.Name = "mnuautireply"
        Me.mnuautireply.Size = New System.Drawing.Size(75, 20)
        Me.mnuautireply.Text = "AutoReply"
        '
        'mnuallowed
        '
        Me.mnuallowed.Image = My.Resources.Resources.Allowed
        Me.mnuallowed.Name = "mnuallowed"
        Me.mnuallowed.Size = New System.Drawing.Size(211, 22)
        Me.mnuallowed.Text = "Allowed Users"
        '
        'mnuallowedsetting
        '
        Me.mnuallowedsetting.Name = "mnuallowedsetting"
        Me.mnuallowedsetting.Size = New System.Drawing.Size(211, 22)
        Me.mnuallowedsetting.Text = "Allowed Users Settings"
        '
        'mnunotallowed
        '
        Me.mnunotallowed.Image = My.Resources.Resources.NotAllowed
        Me.mnunotallowed.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnunotallowed.Name = "mnunotallowed"
        Me.mnunotallowed.Size = New System.Drawing.Size(211, 22)
        Me.mnunotallowed.Text = "Not Allowed Users"
        '
        'mnutemplate
        '
        Me.mnutemplate.Image = My.Resources.Resources.Template
        Me.mnutemplate.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnutemplate.Name = "mnutemplate"
        Me.mnutemplate.Size = New System.Drawing.Size(211, 22)
        Me.mnutemplate.Text = "Templates"
        '
        'mnukeyword
        '
        Me.mnukeyword.Image = My.Resources.Resources.Keyword
        Me.mnukeyword.Name = "mnukeyword"
        Me.mnukeyword.Size = New System.Drawing.Size(211, 22)
        Me.mnukeyword.Text = "Keywords"
        '
        'StudentKeywordsToolStripMenuItem
        '
        Me.StudentKeywordsToolStripMenuItem.Image = My.Resources.Resources.Keyword
        Me.StudentKeywordsToolStripMenuItem.Name = "StudentKeywordsToolStripMenuItem"
        Me.StudentKeywordsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.StudentKeywordsToolStripMenuItem.Text = "MobileNo Keywords"
        '
        'mnuautoentries
        '
        Me.mnuautoentries.Image = My.Resources.Resources.AutoReplyEntry1
        Me.mnuautoentries.Name = "mnuautoentries"
        Me.mnuautoentries.Size = New System.Drawing.Size(211, 22)
        Me.mnuautoentries.Text = "AutoReply Entries"
        '
        'mnustartauto
        '
        Me.mnustartauto.Image = My.Resources.Resources.StartAutoReply
        Me.mnustartauto.Name = "mnustartauto"
        Me.mnustartauto.Size = New System.Drawing.Size(211, 22)
        Me.mnustartauto.Text = "Start AutoReply"
        '
        'mnustopauto
        '
        Me.mnustopauto.Image = My.Resources.Resources.StopAutoReply
        Me.mnustopauto.Name = "mnustopauto"
        Me.mnustopauto.Size = New System.Drawing.Size(211, 22)
        Me.mnustopauto.Text = "Stop AutoReply"
        '
        'mnuautoreplysetting
        '
        Me.mnuautoreplysetting.Name = "mnuautoreplysetting"
        Me.mnuautoreplysetting.Size = New System.Drawing.Size(211, 22)
        Me.mnuautoreplysetting.Text = "AutoReply Settings"
        '
        'HTTPAPIToolStripMenuItem
        '
        Me.HTTPAPIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTTPStartToolStripMenuItem, Me.UserManagementToolStripMenuItem, Me.WebSiteToolStripMenuItem})
        Me.HTTPAPIToolStripMenuItem.Name = "HTTPAPIToolStripMenuItem"
        Me.HTTPAPIToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.HTTPAPIToolStripMenuItem.Text = "HTTP API"
        '
        'HTTPStartToolStripMenuItem
        '
        Me.HTTPStartToolStripMenuItem.Name = "HTTPStartToolStripMenuItem"
        Me.HTTPStartToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.HTTPStartToolStripMenuItem.Text = "HTTP Settings"
        '
        'UserManagementToolStripMenuItem
        '
        Me.UserManagementToolStripMenuItem.Name = "UserManagementToolStripMenuItem"
        Me.UserManagementToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.UserManagementToolStripMenuItem.Text = "User Management"
        '
        'WebSiteToolStripMenuItem
        '
        Me.WebSiteToolStripMenuItem.Name = "WebSiteToolStripMenuItem"
        Me.WebSiteToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.WebSiteToolStripMenuItem.Text = "Web Site"
        '
        'mnuschedule
        '
        Me.mnuschedule.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnucompose, Me.mnuschentries, Me.mnustartsch, Me.mnustopsch})
        Me.mnuschedule.Name = "mnuschedule"
        Me.mnuschedule.Size = New System.Drawing.Size(69, 20)
        Me.mnuschedule.Text = "Schedule"
        '
        'mnucompose
        '
        Me.mnucompose.Image = My.Resources.Resources.Compose
        Me.mnucompose.Name = "mnucompose"
        Me.mnucompose.Size = New System.Drawing.Size(177, 22)
        Me.mnucompose.Text = "Compose"
        '
        'mnuschentries
        '
        Me.mnuschentries.Image = My.Resources.Resources.ScheduleEntry
        Me.mnuschentries.Name = "mnuschentries"
        Me.mnuschentries.Size = New System.Drawing.Size(177, 22)
        Me.mnuschentries.Text = "Schedule Entries"
        '
        'mnustartsch
        '
        Me.mnustartsch.Image = My.Resources.Resources.StartSchedular
        Me.mnustartsch.Name = "mnustartsch"
        Me.mnustartsch.Size = New System.Drawing.Size(177, 22)
        Me.mnustartsch.Text = "Start Schedule"
        '
        'mnustopsch
        '
        Me.mnustopsch.Image = My.Resources.Resources.StopSchedular
        Me.mnustopsch.Name = "mnustopsch"
        Me.mnustopsch.Size = New System.Drawing.Size(177, 22)
        Me.mnustopsch.Text = "Stop Schedule"
        '
        'mnuforward
        '
        Me.mnuforward.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnumobileforward, Me.mnukeywordforward, Me.mnuforwardallowed, Me.mnuforwardallowedsetting, Me.mnuforwardnotallowed, Me.mnustartforward, Me.mnustopforward})
        Me.mnuforward.Name = "mnuforward"
        Me.mnuforward.Size = New System.Drawing.Size(74, 20)
        Me.mnuforward.Text = "Forwarder"
        '
        'mnumobileforward
        '
        Me.mnumobileforward.Name = "mnumobileforward"
        Me.mnumobileforward.Size = New System.Drawing.Size(211, 22)
        Me.mnumobileforward.Text = "Mobilenobase"
        '
        'mnukeywordforward
        '
        Me.mnukeywordforward.Name = "mnukeywordforward"
        Me.mnukeywordforward.Size = New System.Drawing.Size(211, 22)
        Me.mnukeywordforward.Text = "Keywordbase"
        '
        'mnuforwardallowed
        '
        Me.mnuforwardallowed.Image = My.Resources.Resources.Allowed
        Me.mnuforwardallowed.Name = "mnuforwardallowed"
        Me.mnuforwardallowed.Size = New System.Drawing.Size(211, 22)
        Me.mnuforwardallowed.Text = "Allowed Users"
        '
        'mnuforwardallowedsetting
        '
        Me.mnuforwardallowedsetting.Name = "mnuforwardallowedsetting"
        Me.mnuforwardallowedsetting.Size = New System.Drawing.Size(211, 22)
        Me.mnuforwardallowedsetting.Text = "Allowed Users Settings"
        '
        'mnuforwardnotallowed
        '
        Me.mnuforwardnotallowed.Image = My.Resources.Resources.NotAllowed
        Me.mnuforwardnotallowed.Name = "mnuforwardnotallowed"
        Me.mnuforwardnotallowed.Size = New System.Drawing.Size(211, 22)
        Me.mnuforwardnotallowed.Text = "Not Allowed Users"
        '
        'mnustartforward
        '
        Me.mnustartforward.Image = My.Resources.Resources.StartAutoReply
        Me.mnustartforward.Name = "mnustartforward"
        Me.mnustartforward.Size = New System.Drawing.Size(211, 22)
        Me.mnustartforward.Text = "Start Forwarder"
        '
        'mnustopforward
        '
        Me.mnustopforward.Image = My.Resources.Resources.StopAutoReply
        Me.mnustopforward.Name = "mnustopforward"
        Me.mnustopforward.Size = New System.Drawing.Size(211, 22)
        Me.mnustopforward.Text = "Stop Forwarder"
        '
        'mnusubscribe
        '
        Me.mnusubscribe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnusubsetting, Me.mnucategory, Me.mnusubinfo, Me.mnusubcompose})
        Me.mnusubscribe.Name = "mnusubscribe"
        Me.mnusubscribe.Size = New System.Drawing.Size(73, 20)
        Me.mnusubscribe.Text = "SubScribe"
        '
        'mnusubsetting
        '
        Me.mnusubsetting.Name = "mnusubsetting"
        Me.mnusubsetting.Size = New System.Drawing.Size(210, 22)
        Me.mnusubsetting.Text = "SubScribe Settings"
        '
        'mnucategory
        '
        Me.mnucategory.Name = "mnucategory"
        Me.mnucategory.Size = New System.Drawing.Size(210, 22)
        Me.mnucategory.Text = "Category Management"
        '
        'mnusubinfo
        '
        Me.mnusubinfo.Name = "mnusubinfo"
        Me.mnusubinfo.Size = New System.Drawing.Size(210, 22)
        Me.mnusubinfo.Text = "SubScribe Information"
        '
        'mnusubcompose
        '
        Me.mnusubcompose.Image = My.Resources.Resources.Compose
        Me.mnusubcompose.Name = "mnusubcompose"
        Me.mnusubcompose.Size = New System.Drawing.Size(210, 22)
        Me.mnusubcompose.Text = "Compose"
        '
        'mnuregister
        '
        Me.mnuregister.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuregister.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mnuregister.Name = "mnuregister"
        Me.mnuregister.Size = New System.Drawing.Size(63, 20)
        Me.mnuregister.Text = "Register"
        '
        'mnuunregister
        '
        Me.mnuunregister.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuunregister.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mnuunregister.Name = "mnuunregister"
        Me.mnuunregister.Size = New System.Drawing.Size(78, 20)
        Me.mnuunregister.Text = "UnRegister"
        '
        'mnuaboutus
        '
        Me.mnuaboutus.Name = "mnuaboutus"
        Me.mnuaboutus.Size = New System.Drawing.Size(70, 20)
        Me.mnuaboutus.Text = "About Us"
        '
        'mnuexit
        '
        Me.mnuexit.Name = "mnuexit"
        Me.mnuexit.Size = New System.Drawing.Size(39, 20)
        Me.mnuexit.Text = "Exit"
        '
        'ToolStrip
        '
        Me.ToolStrip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.startschtool, Me.stopschtool, Me.startautotool, Me.stopautotool, Me.startforwardtool, Me.stopforwardtool, Me.StartResend, Me.StopResend})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'startschtool
        '
        Me.startschtool.Image = My.Resources.Resources.StartSchedular
        Me.startschtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.startschtool.Name = "startschtool"
        Me.startschtool.Size = New System.Drawing.Size(111, 22)
        Me.startschtool.Text = "Start Schedular"
        '
        'stopschtool
        '
        Me.stopschtool.Image = My.Resources.Resources.StopSchedular
        Me.stopschtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stopschtool.Name = "stopschtool"
        Me.stopschtool.Size = New System.Drawing.Size(110, 22)
        Me.stopschtool.Text = "Stop Schedular"
        '
        'startautotool
        '
        Me.startautotool.Image = My.Resources.Resources.StartAutoReply
        Me.startautotool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.startautotool.Name = "startautotool"
        Me.startautotool.Size = New System.Drawing.Size(114, 22)
        Me.startautotool.Text = "Start AutoReply"
        '
        'stopautotool
        '
        Me.stopautotool.Image = My.Resources.Resources.StopAutoReply
        Me.stopautotool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stopautotool.Name = "stopautotool"
        Me.stopautotool.Size = New System.Drawing.Size(113, 22)
        Me.stopautotool.Text = "Stop AutoReply"
        '
        'startforwardtool
        '
        Me.startforwardtool.Image = CType(resources.GetObject("startforwardtool.Image"), System.Drawing.Image)
        Me.startforwardtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.startforwardtool.Name = "startforwardtool"
        Me.startforwardtool.Size = New System.Drawing.Size(113, 22)
        Me.startforwardtool.Text = "Start Forwarder"
        '
        'stopforwardtool
        '
        Me.stopforwardtool.Image = CType(resources.GetObject("stopforwardtool.Image"), System.Drawing.Image)
        Me.stopforwardtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stopforwardtool.Name = "stopforwardtool"
        Me.stopforwardtool.Size = New System.Drawing.Size(112, 22)
        Me.stopforwardtool.Text = "Stop Forwarder"
        '
        'StartResend
        '
        Me.StartResend.Image = CType(resources.GetObject("StartResend.Image"), System.Drawing.Image)
        Me.StartResend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StartResend.Name = "StartResend"
        Me.StartResend.Size = New System.Drawing.Size(98, 22)
        Me.StartResend.Text = "Start Resend"
        '
        'StopResend
        '
        Me.StopResend.Image = CType(resources.GetObject("StopResend.Image"), System.Drawing.Image)
        Me.StopResend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StopResend.Name = "StopResend"
        Me.StopResend.Size = New System.Drawing.Size(97, 22)
        Me.StopResend.Text = "Stop Resend"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.messagelabel, Me.Schedulelabel, Me.Autoreplylabel, Me.allolistlabel, Me.Contactslabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 683)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1028, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'messagelabel
        '
        Me.messagelabel.AutoSize = False
        Me.messagelabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.messagelabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.messagelabel.Name = "messagelabel"
        Me.messagelabel.Size = New System.Drawing.Size(600, 17)
        Me.messagelabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Schedulelabel
        '
        Me.Schedulelabel.AutoSize = False
        Me.Schedulelabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.Schedulelabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schedulelabel.Name = "Schedulelabel"
        Me.Schedulelabel.Size = New System.Drawing.Size(150, 17)
        Me.Schedulelabel.Text = "Schedule"
        Me.Schedulelabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Autoreplylabel
        '
        Me.Autoreplylabel.AutoSize = False
        Me.Autoreplylabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.Autoreplylabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Autoreplylabel.Name = "Autoreplylabel"
        Me.Autoreplylabel.Size = New System.Drawing.Size(150, 17)
        Me.Autoreplylabel.Text = "AutoRepy"
        Me.Autoreplylabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'allolistlabel
        '
        Me.allolistlabel.AutoSize = False
        Me.allolistlabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.allolistlabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allolistlabel.Name = "allolistlabel"
        Me.allolistlabel.Size = New System.Drawing.Size(90, 17)
        Me.allolistlabel.Text = "Allow List"
        '
        'Contactslabel
        '
        Me.Contactslabel.AutoSize = False
        Me.Contactslabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.Contactslabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contactslabel.Name = "Contactslabel"
        Me.Contactslabel.Size = New System.Drawing.Size(90, 17)
        Me.Contactslabel.Text = "Contacts"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel1.Controls.Add(Me.lblAutoReply)
        Me.Panel1.Controls.Add(Me.cmdAutoReplyEntry)
        Me.Panel1.Controls.Add(Me.lblfail)
        Me.Panel1.Controls.Add(Me.lblsuc)
        Me.Panel1.Controls.Add(Me.lblout)
        Me.Panel1.Controls.Add(Me.lblin)
        Me.Panel1.Controls.Add(Me.cmdschedule)
        Me.Panel1.Controls.Add(Me.cmdfailure)
        Me.Panel1.Controls.Add(Me.cmdsent)
        Me.Panel1.Controls.Add(Me.cmdoutbox)
        Me.Panel1.Controls.Add(Me.cmdinbox)
        Me.Panel1.Controls.Add(Me.cmdcompose)
        Me.Panel1.Controls.Add(Me.cmdcontact)
        Me.Panel1.Controls.Add(Me.cmdgroup)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 634)
        Me.Panel1.TabIndex = 9
        '
        'lblAutoReply
        '
        Me.lblAutoReply.AutoSize = True
        Me.lblAutoReply.Location = New System.Drawing.Point(42, 337)
        Me.lblAutoReply.Name = "lblAutoReply"
        Me.lblAutoReply.Size = New System.Drawing.Size(43, 13)
        Me.lblAutoReply.TabIndex = 35
        Me.lblAutoReply.Text = "Today :"
        '
        'cmdAutoReplyEntry
        '
        Me.cmdAutoReplyEntry.FlatAppearance.BorderSize = 0
        Me.cmdAutoReplyEntry.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdAutoReplyEntry.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdAutoReplyEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAutoReplyEntry.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAutoReplyEntry.Image = My.Resources.Resources.AutoReplyEntry
        Me.cmdAutoReplyEntry.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAutoReplyEntry.Location = New System.Drawing.Point(3, 310)
        Me.cmdAutoReplyEntry.Name = "cmdAutoReplyEntry"
        Me.cmdAutoReplyEntry.Size = New System.Drawing.Size(166, 36)
        Me.cmdAutoReplyEntry.TabIndex = 34
        Me.cmdAutoReplyEntry.Text = "Auto Reply"
        Me.cmdAutoReplyEntry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAutoReplyEntry.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdAutoReplyEntry.UseVisualStyleBackColor = True
        '
        'lblfail
        '
        Me.lblfail.AutoSize = True
        Me.lblfail.Location = New System.Drawing.Point(42, 297)
        Me.lblfail.Name = "lblfail"
        Me.lblfail.Size = New System.Drawing.Size(43, 13)
        Me.lblfail.TabIndex = 33
        Me.lblfail.Text = "Today :"
        '
        'lblsuc
        '
        Me.lblsuc.AutoSize = True
        Me.lblsuc.Location = New System.Drawing.Point(42, 258)
        Me.lblsuc.Name = "lblsuc"
        Me.lblsuc.Size = New System.Drawing.Size(43, 13)
        Me.lblsuc.TabIndex = 32
        Me.lblsuc.Text = "Today :"
        '
        'lblout
        '
        Me.lblout.AutoSize = True
        Me.lblout.Location = New System.Drawing.Point(42, 221)
        Me.lblout.Name = "lblout"
        Me.lblout.Size = New System.Drawing.Size(43, 13)
        Me.lblout.TabIndex = 31
        Me.lblout.Text = "Today :"
        '
        'lblin
        '
        Me.lblin.AutoSize = True
        Me.lblin.Location = New System.Drawing.Point(40, 183)
        Me.lblin.Name = "lblin"
        Me.lblin.Size = New System.Drawing.Size(43, 13)
        Me.lblin.TabIndex = 30
        Me.lblin.Text = "Today :"
        '
        'cmdschedule
        '
        Me.cmdschedule.FlatAppearance.BorderSize = 0
        Me.cmdschedule.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdschedule.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdschedule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdschedule.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdschedule.Image = My.Resources.Resources.Schedule
        Me.cmdschedule.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdschedule.Location = New System.Drawing.Point(3, 117)
        Me.cmdschedule.Name = "cmdschedule"
        Me.cmdschedule.Size = New System.Drawing.Size(166, 36)
        Me.cmdschedule.TabIndex = 17
        Me.cmdschedule.Text = "Schedule"
        Me.cmdschedule.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdschedule.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdschedule.UseVisualStyleBackColor = True
        '
        'cmdfailure
        '
        Me.cmdfailure.FlatAppearance.BorderSize = 0
        Me.cmdfailure.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdfailure.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdfailure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdfailure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdfailure.Image = My.Resources.Resources.Failure
        Me.cmdfailure.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdfailure.Location = New System.Drawing.Point(3, 270)
        Me.cmdfailure.Name = "cmdfailure"
        Me.cmdfailure.Size = New System.Drawing.Size(166, 36)
        Me.cmdfailure.TabIndex = 16
        Me.cmdfailure.Text = "Failure"
        Me.cmdfailure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdfailure.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdfailure.UseVisualStyleBackColor = True
        '
        'cmdsent
        '
        Me.cmdsent.FlatAppearance.BorderSize = 0
        Me.cmdsent.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdsent.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdsent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdsent.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsent.Image = My.Resources.Resources.Sent
        Me.cmdsent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsent.Location = New System.Drawing.Point(3, 231)
        Me.cmdsent.Name = "cmdsent"
        Me.cmdsent.Size = New System.Drawing.Size(166, 36)
        Me.cmdsent.TabIndex = 15
        Me.cmdsent.Text = "Sent"
        Me.cmdsent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsent.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdsent.UseVisualStyleBackColor = True
        '
        'cmdoutbox
        '
        Me.cmdoutbox.FlatAppearance.BorderSize = 0
        Me.cmdoutbox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdoutbox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdoutbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdoutbox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdoutbox.Image = My.Resources.Resources.Outbox
        Me.cmdoutbox.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdoutbox.Location = New System.Drawing.Point(3, 194)
        Me.cmdoutbox.Name = "cmdoutbox"
        Me.cmdoutbox.Size = New System.Drawing.Size(166, 36)
        Me.cmdoutbox.TabIndex = 14
        Me.cmdoutbox.Text = "Outbox"
        Me.cmdoutbox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdoutbox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdoutbox.UseVisualStyleBackColor = True
        '
        'cmdinbox
        '
        Me.cmdinbox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.cmdinbox.FlatAppearance.BorderSize = 0
        Me.cmdinbox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdinbox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdinbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdinbox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdinbox.Image = My.Resources.Resources.Inbox
        Me.cmdinbox.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdinbox.Location = New System.Drawing.Point(3, 156)
        Me.cmdinbox.Name = "cmdinbox"
        Me.cmdinbox.Size = New System.Drawing.Size(166, 36)
        Me.cmdinbox.TabIndex = 13
        Me.cmdinbox.Text = "Inbox"
        Me.cmdinbox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdinbox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdinbox.UseVisualStyleBackColor = False
        '
        'cmdcompose
        '
        Me.cmdcompose.FlatAppearance.BorderSize = 0
        Me.cmdcompose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdcompose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdcompose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdcompose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcompose.Image = My.Resources.Resources.Compose
        Me.cmdcompose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcompose.Location = New System.Drawing.Point(3, 79)
        Me.cmdcompose.Name = "cmdcompose"
        Me.cmdcompose.Size = New System.Drawing.Size(166, 36)
        Me.cmdcompose.TabIndex = 12
        Me.cmdcompose.Text = "Compose"
        Me.cmdcompose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcompose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdcompose.UseVisualStyleBackColor = True
        '
        'cmdcontact
        '
        Me.cmdcontact.FlatAppearance.BorderSize = 0
        Me.cmdcontact.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdcontact.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdcontact.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdcontact.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcontact.Image = My.Resources.Resources.Contacts
        Me.cmdcontact.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcontact.Location = New System.Drawing.Point(3, 3)
        Me.cmdcontact.Name = "cmdcontact"
        Me.cmdcontact.Size = New System.Drawing.Size(166, 36)
        Me.cmdcontact.TabIndex = 10
        Me.cmdcontact.Text = "Contacts"
        Me.cmdcontact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdcontact.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdcontact.UseVisualStyleBackColor = True
        '
        'cmdgroup
        '
        Me.cmdgroup.FlatAppearance.BorderSize = 0
        Me.cmdgroup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Salmon
        Me.cmdgroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSalmon
        Me.cmdgroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdgroup.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgroup.Image = My.Resources.Resources.Groups
        Me.cmdgroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgroup.Location = New System.Drawing.Point(3, 41)
        Me.cmdgroup.Name = "cmdgroup"
        Me.cmdgroup.Size = New System.Drawing.Size(166, 36)
        Me.cmdgroup.TabIndex = 11
        Me.cmdgroup.Text = "Groups"
        Me.cmdgroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgroup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdgroup.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 20000
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(207, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(197, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(232, 6)
        '
        'MDIParent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 705)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent"
        Me.Text = "Brasatix Advance SMS Express Edition20"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
