' Main MDI window of an SMS program. Its menu and toolbar handlers open child windows, empty whole
' tables after a yes/no prompt, and switch the forwarder, auto reply, schedule, resend and
' incoming jobs on and off. Most child windows are held in ObjXxx variables and follow one rule: a
' variable that is Nothing or holds a disposed form gets a new instance parented to this window,
' otherwise the existing form is shown and activated. Each start item and its stop item are kept
' in opposite enabled states and are set together with the flags GForward, StartAutoReply and
' StartSchedule. On load every stop item is disabled, Timer1 is switched on and the jobs marked in
' the autostart table start again. Each later tick sends due scheduled messages and refreshes the
' caption.
Imports System.Data.OleDb

Imports System.Threading

Imports System.Web
Partial Public Class MDIParent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' StopForwarder, the Load handler and mnustopauto_Click all use this field as their loop
    ''' index, so it holds the last index plus one when they finish: 11 after a 1 To 10 loop and 21
    ''' after a 1 To 20 loop.
    ''' </summary>
    Dim x As Integer
    Private d As Boolean

#Region "for new"
    ''' <summary>
    ''' The About window is built anew on every click and gets no MdiParent, so it opens outside
    ''' this window, and a second click opens a second copy instead of reusing the first.
    ''' </summary>
    Private Sub mnuaboutus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuaboutus.Click

        ObjAboutUs = New frmAboutUs1

        ObjAboutUs.Show()
    End Sub
    Private Sub mnuautoreplysetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuautoreplysetting.Click
        ' The variable is tested for Nothing and also for IsDisposed. A child the user has closed
        ' is disposed, but the variable still refers to it, and such a form cannot be shown again.
        ' Both else branches therefore build the same new, parented instance. The handlers below
        ' repeat this shape for their own variable and form type.
        If Not IsNothing(ObjReplySetting) Then
            If ObjReplySetting.IsDisposed = False Then
                ' Activate moves an already open but hidden or covered instance to the top
                ' instead of opening a second copy.
                ObjReplySetting.Show()
                ObjReplySetting.Activate()
            Else
                ObjReplySetting = New frmAutoReplySettings
                ObjReplySetting.MdiParent = Me
                ObjReplySetting.Show()
            End If

        Else
            ObjReplySetting = New frmAutoReplySettings
            ObjReplySetting.MdiParent = Me
            ObjReplySetting.Show()
        End If
    End Sub
    Private Sub mnusubsetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusubsetting.Click
        If Not IsNothing(ObjSubSetting) Then
            If ObjSubSetting.IsDisposed = False Then
                ObjSubSetting.Show()
                ObjSubSetting.Activate()
            Else
                ObjSubSetting = New frmSubScribeSettings
                ObjSubSetting.MdiParent = Me
                ObjSubSetting.Show()
            End If

        Else
            ObjSubSetting = New frmSubScribeSettings
            ObjSubSetting.MdiParent = Me
            ObjSubSetting.Show()
        End If
    End Sub
    Private Sub mnucategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnucategory.Click
        If Not IsNothing(ObjCategory) Then
            If ObjCategory.IsDisposed = False Then
                ObjCategory.Show()
                ObjCategory.Activate()
            Else
                ObjCategory = New frmSubCategory
                ObjCategory.MdiParent = Me
                ObjCategory.Show()
            End If

        Else
            ObjCategory = New frmSubCategory
            ObjCategory.MdiParent = Me
            ObjCategory.Show()
        End If
    End Sub
    Private Sub mnusubcompose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusubcompose.Click
        If Not IsNothing(ObjSubCompose) Then
            If ObjSubCompose.IsDisposed = False Then
                ObjSubCompose.Show()
                ObjSubCompose.Activate()
            Else
                ObjSubCompose = New frmSubCompose
                ObjSubCompose.MdiParent = Me
                ObjSubCompose.Show()
            End If

        Else
            ObjSubCompose = New frmSubCompose
            ObjSubCompose.MdiParent = Me
            ObjSubCompose.Show()
        End If
    End Sub
    Private Sub mnusubinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusubinfo.Click
        If Not IsNothing(ObjSubCatInfo) Then
            If ObjSubCatInfo.IsDisposed = False Then
                ObjSubCatInfo.Show()
                ObjSubCatInfo.Activate()
            Else
                ObjSubCatInfo = New frmSubCategoryInfo
                ObjSubCatInfo.MdiParent = Me
                ObjSubCatInfo.Show()
            End If

        Else
            ObjSubCatInfo = New frmSubCategoryInfo
            ObjSubCatInfo.MdiParent = Me
            ObjSubCatInfo.Show()
        End If
    End Sub
    Private Sub mnugateway_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnugateway.Click
        If Not IsNothing(ObjGateway) Then
            If ObjGateway.IsDisposed = False Then
                ObjGateway.Show()
                ObjGateway.Activate()
            Else
                ObjGateway = New frmSettings
                ObjGateway.MdiParent = Me
                ObjGateway.Show()
            End If

        Else
            ObjGateway = New frmSettings
            ObjGateway.MdiParent = Me
            ObjGateway.Show()
        End If
    End Sub
    ''' <summary>
    ''' The toolbar button and its stop counterpart only toggle the Failure window's timer through
    ''' stResend and spResend.
    ''' </summary>
    Private Sub StartResend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartResend.Click
        stResend()
    End Sub

    Private Sub StopResend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopResend.Click

        spResend()
    End Sub

    ''' <summary>
    ''' The menu only calls StartIncoming. Load disables mnustopincoming, so stop is not offered
    ''' before a start has run.
    ''' </summary>
    Private Sub mnustartincoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustartincoming.Click
        Call StartIncoming()
    End Sub

    Private Sub mnustopincoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustopincoming.Click
        Call StopIncoming()
    End Sub

    Private Sub manualinboxwebtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles manualinboxwebtool.Click
        If Not IsNothing(ObjWebInbox) Then
            If ObjWebInbox.IsDisposed = False Then
                ObjWebInbox.Show()
                ObjWebInbox.Activate()
            Else
                ObjWebInbox = New frmReadFromWeb
                ObjWebInbox.MdiParent = Me
                ObjWebInbox.Show()
            End If

        Else
            ObjWebInbox = New frmReadFromWeb
            ObjWebInbox.MdiParent = Me
            ObjWebInbox.Show()
        End If
    End Sub

    ''' <summary>
    ''' The main window hides itself while the registration dialog is open. It stays hidden until
    ''' something calls Show on it again, for example through ObjMDI, which Load sets.
    ''' </summary>
    Private Sub mnuregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuregister.Click
        Dia1 = New Dialog1
        Dia1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Unregistering works the same way: Dialog2 is shown and the main window is hidden.
    ''' </summary>
    Private Sub mnuunregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuunregister.Click
        Dia2 = New Dialog2
        Dia2.Show()
        Me.Hide()
    End Sub

    Private Sub mnumobileforward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnumobileforward.Click
        If Not IsNothing(ObjForward) Then
            If ObjForward.IsDisposed = False Then
                ObjForward.Show()
                ObjForward.Activate()
            Else
                ObjForward = New frmForward
                ObjForward.MdiParent = Me
                ObjForward.Show()
            End If

        Else
            ObjForward = New frmForward
            ObjForward.MdiParent = Me
            ObjForward.Show()
        End If
    End Sub

    Private Sub mnukeywordforward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnukeywordforward.Click
        If Not IsNothing(ObjKeyForward) Then
            If ObjKeyForward.IsDisposed = False Then
                ObjKeyForward.Show()
                ObjKeyForward.Activate()
            Else
                ObjKeyForward = New frmKeywordForwarder
                ObjKeyForward.MdiParent = Me
                ObjKeyForward.Show()
            End If

        Else
            ObjKeyForward = New frmKeywordForwarder
            ObjKeyForward.MdiParent = Me
            ObjKeyForward.Show()
        End If
    End Sub

    Private Sub mnuallowedsetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuallowedsetting.Click
        If Not IsNothing(ObjAllowSetting) Then
            If ObjAllowSetting.IsDisposed = False Then
                ObjAllowSetting.Show()
                ObjAllowSetting.Activate()
            Else
                ObjAllowSetting = New frmAllowedSetting
                ObjAllowSetting.MdiParent = Me
                ObjAllowSetting.Show()
            End If
        Else
            ObjAllowSetting = New frmAllowedSetting
            ObjAllowSetting.MdiParent = Me
            ObjAllowSetting.Show()
        End If
    End Sub

    Private Sub mnuforwardallowed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuforwardallowed.Click
        If Not IsNothing(ObjForwardAllowed) Then
            If ObjForwardAllowed.IsDisposed = False Then
                ObjForwardAllowed.Show()
                ObjForwardAllowed.Activate()
            Else
                ObjForwardAllowed = New frmForwardAllowed
                ObjForwardAllowed.MdiParent = Me
                ObjForwardAllowed.Show()
            End If
        Else
            ObjForwardAllowed = New frmForwardAllowed
            ObjForwardAllowed.MdiParent = Me
            ObjForwardAllowed.Show()
        End If
    End Sub

    Private Sub mnuforwardnotallowed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuforwardnotallowed.Click
        If Not IsNothing(ObjForwardNotAllowed) Then
            If ObjForwardNotAllowed.IsDisposed = False Then
                ObjForwardNotAllowed.Show()
                ObjForwardNotAllowed.Activate()
            Else
                ObjForwardNotAllowed = New frmForwardNotAllowed
                ObjForwardNotAllowed.MdiParent = Me
                ObjForwardNotAllowed.Show()
            End If
        Else
            ObjForwardNotAllowed = New frmForwardNotAllowed
            ObjForwardNotAllowed.MdiParent = Me
            ObjForwardNotAllowed.Show()
        End If
    End Sub

    Private Sub mnuforwardallowedsetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuforwardallowedsetting.Click
        If Not IsNothing(ObjForwardAllowSetting) Then
            If ObjForwardAllowSetting.IsDisposed = False Then
                ObjForwardAllowSetting.Show()
                ObjForwardAllowSetting.Activate()
            Else
                ObjForwardAllowSetting = New frmForwardAllowedSetting
                ObjForwardAllowSetting.MdiParent = Me
                ObjForwardAllowSetting.Show()
            End If
        Else
            ObjForwardAllowSetting = New frmForwardAllowedSetting
            ObjForwardAllowSetting.MdiParent = Me
            ObjForwardAllowSetting.Show()
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item both go through StartForwarder, so one method keeps the
    ''' menu, toolbar, status text and GForward in step.
    ''' </summary>
    Private Sub startforwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startforwardtool.Click

        StartForwarder()

    End Sub

    Private Sub mnustartforward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustartforward.Click

        StartForwarder()
    End Sub

    Private Sub stopforwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopforwardtool.Click

        StopForwarder()

    End Sub

    Private Sub mnustopforward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustopforward.Click

        StopForwarder()

    End Sub
    ''' <summary>
    ''' Marks the forwarder as stopped in the menu, the toolbar, the status strip and GForward. The
    ''' auto reply workers are released only if auto reply is not running as well.
    ''' </summary>
    Sub StopForwarder()
        StatusStrip.Items(2).Text = "Forwarder Stopped....."
        mnustartforward.Enabled = True
        startforwardtool.Enabled = True
        mnustopforward.Enabled = False
        stopforwardtool.Enabled = False
        GForward = False
        ' mnustopauto is enabled only while auto reply runs (mnustartauto_Click enables it and the
        ' stop handler disables it). A disabled item therefore means auto reply is off, and with
        ' the forwarder now off too, nothing needs the workers.
        If mnustopauto.Enabled = False Then
            autoreplyflag = True
            ' Clears worker slots 1 to 10 of objAutoreply. mnustopauto_Click clears the same range
            ' when it is the last of the two jobs to stop.
            For x = 1 To 10
                objAutoreply(x) = Nothing
            Next
            ' ObjReplyDetails is created and parented here but not shown. Only Nothing is tested,
            ' so a closed, disposed window is left as it is, and ShowChild replaces it when the
            ' entries window is next opened.
            If IsNothing(ObjReplyDetails) Then
                ObjReplyDetails = New frmAutoreply
                ObjReplyDetails.MdiParent = Me
            End If
        End If
    End Sub

    Private Sub mnusmsdetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusmsdetail.Click
        If Not IsNothing(ObjStartSMS) Then
            If ObjStartSMS.IsDisposed = False Then
                ObjStartSMS.Show()
                ObjStartSMS.Activate()
            Else
                ObjStartSMS = New frmStartSMS
                ObjStartSMS.MdiParent = Me
                ObjStartSMS.Show()
            End If
        Else
            ObjStartSMS = New frmStartSMS
            ObjStartSMS.MdiParent = Me
            ObjStartSMS.Show()
        End If
    End Sub
    Private Sub mnudetect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudetect.Click
        If Not IsNothing(ObjDetectDevice) Then
            If ObjDetectDevice.IsDisposed = False Then
                ObjDetectDevice.Show()
                ObjDetectDevice.Activate()
            Else
                ObjDetectDevice = New frmDetectDevices
                ObjDetectDevice.MdiParent = Me
                ObjDetectDevice.Show()
            End If
        Else
            ObjDetectDevice = New frmDetectDevices
            ObjDetectDevice.MdiParent = Me
            ObjDetectDevice.Show()
        End If
        ' The cmdnext button is hidden after both branches, so a reused window and a new one both
        ' open without it.
        ObjDetectDevice.cmdnext.Visible = False
    End Sub

    Private Sub mnusetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusetting.Click
        If Not IsNothing(ObjSetting) Then
            If ObjSetting.IsDisposed = False Then
                ObjSetting.Show()
                ObjSetting.Activate()
            Else
                ObjSetting = New frmSettings1
                ObjSetting.MdiParent = Me
                ObjSetting.Show()
            End If
        Else
            ObjSetting = New frmSettings1
            ObjSetting.MdiParent = Me
            ObjSetting.Show()
        End If
    End Sub

    Private Sub mnuoutboxdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuoutboxdir.Click
        If Not IsNothing(ObjDirOutbox) Then
            If ObjDirOutbox.IsDisposed = False Then
                ObjDirOutbox.Show()
                ObjDirOutbox.Activate()
            Else
                ObjDirOutbox = New frmOutboxDirectory
                ObjDirOutbox.MdiParent = Me
                ObjDirOutbox.Show()
            End If
        Else
            ObjDirOutbox = New frmOutboxDirectory
            ObjDirOutbox.MdiParent = Me
            ObjDirOutbox.Show()
        End If
    End Sub

    Private Sub mnuinboxtodir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuinboxtodir.Click
        If Not IsNothing(ObjInboxTodir) Then
            If ObjInboxTodir.IsDisposed = False Then
                ObjInboxTodir.Show()
                ObjInboxTodir.Activate()
            Else
                ObjInboxTodir = New frmInboxToDirectory
                ObjInboxTodir.MdiParent = Me
                ObjInboxTodir.Show()
            End If
        Else
            ObjInboxTodir = New frmInboxToDirectory
            ObjInboxTodir.MdiParent = Me
            ObjInboxTodir.Show()
        End If
    End Sub

    Private Sub mnudeletesms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudeletesms.Click
        If Not IsNothing(ObjDeleteFromSIm) Then
            If ObjDeleteFromSIm.IsDisposed = False Then
                ObjDeleteFromSIm.Show()
                ObjDeleteFromSIm.Activate()
            Else
                ObjDeleteFromSIm = New frmDeleteFromSIM
                ObjDeleteFromSIm.MdiParent = Me
                ObjDeleteFromSIm.Show()
            End If
        Else
            ObjDeleteFromSIm = New frmDeleteFromSIM
            ObjDeleteFromSIm.MdiParent = Me
            ObjDeleteFromSIm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Empties the Received table after a yes/no prompt. The caption is refreshed whichever answer
    ''' was given.
    ''' </summary>
    Private Sub mnudelinbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudelinbox.Click
        Dim rtn As String
        rtn = MessageBox.Show("Are You Sure Want To Delete All Records From Inbox?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rtn = DialogResult.Yes Then
            ' The statement has no WHERE clause, so every row goes. It runs on the shared
            ' connection con and replaces the shared com object.
            com = New OleDb.OleDbCommand("delete from Received", con)
            com.ExecuteNonQuery()
        End If
        Call RefreshCaption()
    End Sub

    ''' <summary>
    ''' The same confirm, delete and refresh sequence, applied to the outbox table.
    ''' </summary>
    Private Sub mnudeloutbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudeloutbox.Click
        Dim rtn As String
        rtn = MessageBox.Show("Are You Sure Want To Delete All Records From Outbox?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rtn = DialogResult.Yes Then
            com = New OleDb.OleDbCommand("delete from outbox", con)
            com.ExecuteNonQuery()
        End If
        Call RefreshCaption()
    End Sub

    ''' <summary>
    ''' The same sequence, applied to the sent table.
    ''' </summary>
    Private Sub mnudelsent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudelsent.Click
        Dim rtn As String
        rtn = MessageBox.Show("Are You Sure Want To Delete All Records From Sent?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rtn = DialogResult.Yes Then
            com = New OleDb.OleDbCommand("delete from sent", con)
            com.ExecuteNonQuery()
        End If
        Call RefreshCaption()
    End Sub

    ''' <summary>
    ''' The Failure menu empties the notsend table.
    ''' </summary>
    Private Sub mnudelfailure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudelfailure.Click
        Dim rtn As String
        rtn = MessageBox.Show("Are You Sure Want To Delete All Records From Failure?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rtn = DialogResult.Yes Then
            com = New OleDb.OleDbCommand("delete from notsend", con)
            com.ExecuteNonQuery()
        End If
        Call RefreshCaption()
    End Sub

    Private Sub mnuimeiinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuimeiinfo.Click
        If Not IsNothing(ObjIMEICount) Then
            If ObjIMEICount.IsDisposed = False Then
                ObjIMEICount.Show()
                ObjIMEICount.Activate()
            Else
                ObjIMEICount = New frmIMEIDetail
                ObjIMEICount.MdiParent = Me
                ObjIMEICount.Show()
            End If
        Else
            ObjIMEICount = New frmIMEIDetail
            ObjIMEICount.MdiParent = Me
            ObjIMEICount.Show()
        End If
    End Sub

    Private Sub mnuinit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuinit.Click
        If Not IsNothing(ObjInitialize) Then
            If ObjInitialize.IsDisposed = False Then
                ObjInitialize.Show()
                ObjInitialize.Activate()
            Else
                ObjInitialize = New frmInitModem
                ObjInitialize.MdiParent = Me
                ObjInitialize.Show()
            End If
        Else
            ObjInitialize = New frmInitModem
            ObjInitialize.MdiParent = Me
            ObjInitialize.Show()
        End If
    End Sub
#End Region

    Private Sub HTTPStartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTTPStartToolStripMenuItem.Click
        If Not IsNothing(ObjHttpSettings) Then
            If ObjHttpSettings.IsDisposed = False Then
                ObjHttpSettings.Show()
                ObjHttpSettings.Activate()
            Else
                ObjHttpSettings = New frmHttpSettings
                ObjHttpSettings.MdiParent = Me
                ObjHttpSettings.Show()
            End If
        Else
            ObjHttpSettings = New frmHttpSettings
            ObjHttpSettings.MdiParent = Me
            ObjHttpSettings.Show()
        End If
    End Sub

    Private Sub UserManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManagementToolStripMenuItem.Click
        If Not IsNothing(ObjUserMgt) Then
            If ObjUserMgt.IsDisposed = False Then
                ObjUserMgt.Show()
                ObjUserMgt.Activate()
            Else
                ObjUserMgt = New frmUserManagement
                ObjUserMgt.MdiParent = Me
                ObjUserMgt.Show()
            End If
        Else
            ObjUserMgt = New frmUserManagement
            ObjUserMgt.MdiParent = Me
            ObjUserMgt.Show()
        End If
    End Sub

    Private Sub StudentKeywordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentKeywordsToolStripMenuItem.Click
        If Not IsNothing(ObjStudKeyword) Then
            If ObjStudKeyword.IsDisposed = False Then
                ObjStudKeyword.Show()
                ObjStudKeyword.Activate()
            Else
                ObjStudKeyword = New frmStudentKeyword
                ObjStudKeyword.MdiParent = Me
                ObjStudKeyword.Show()
            End If
        Else
            ObjStudKeyword = New frmStudentKeyword
            ObjStudKeyword.MdiParent = Me
            ObjStudKeyword.Show()
        End If
    End Sub

    Private Sub CheckBalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBalanceToolStripMenuItem.Click
        If Not IsNothing(ObjCheckBalance) Then
            If ObjCheckBalance.IsDisposed = False Then
                ObjCheckBalance.Show()
                ObjCheckBalance.Activate()
            Else
                ObjCheckBalance = New frmCheckBalance
                ObjCheckBalance.MdiParent = Me
                ObjCheckBalance.Show()
            End If
        Else
            ObjCheckBalance = New frmCheckBalance
            ObjCheckBalance.MdiParent = Me
            ObjCheckBalance.Show()
        End If
    End Sub

    ''' <summary>
    ''' The same single-instance code as CheckBalanceToolStripMenuItem_Click, working on the same
    ''' ObjCheckBalance variable.
    ''' </summary>
    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not IsNothing(ObjCheckBalance) Then
            If ObjCheckBalance.IsDisposed = False Then
                ObjCheckBalance.Show()
                ObjCheckBalance.Activate()
            Else
                ObjCheckBalance = New frmCheckBalance
                ObjCheckBalance.MdiParent = Me
                ObjCheckBalance.Show()
            End If
        Else
            ObjCheckBalance = New frmCheckBalance
            ObjCheckBalance.MdiParent = Me
            ObjCheckBalance.Show()
        End If
    End Sub

    Private Sub MapSIMNumberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapSIMNumberToolStripMenuItem.Click
        If Not IsNothing(ObjSimMap) Then
            If ObjSimMap.IsDisposed = False Then
                ObjSimMap.Show()
                ObjSimMap.Activate()
            Else
                ObjSimMap = New frmSimCardMap
                ObjSimMap.MdiParent = Me
                ObjSimMap.Show()
            End If
        Else
            ObjSimMap = New frmSimCardMap
            ObjSimMap.MdiParent = Me
            ObjSimMap.Show()
        End If
    End Sub

    Private Sub SMSDetail2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSDetail2ToolStripMenuItem.Click
        If Not IsNothing(ObjStartSMS1) Then
            If ObjStartSMS1.IsDisposed = False Then
                ObjStartSMS1.Show()
                ObjStartSMS1.Activate()
            Else
                ObjStartSMS1 = New frmStartSMS1
                ObjStartSMS1.MdiParent = Me
                ObjStartSMS1.Show()
            End If
        Else
            ObjStartSMS1 = New frmStartSMS1
            ObjStartSMS1.MdiParent = Me
            ObjStartSMS1.Show()
        End If
    End Sub

    Private Sub WebSiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebSiteToolStripMenuItem.Click
        ' AppPath is joined to a path that starts with a backslash. Process.Start launches a
        ' separate process, which keeps running on its own after this window closes.
        System.Diagnostics.Process.Start(AppPath & "\Resources\EmbededWeb\BrasatixServer.exe")        '//////////////// exe run
    End Sub
    Private Sub cmdAutoReplyEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAutoReplyEntry.Click
        ' The button shares the menu's path, so both open the entries window through
        ' ShowChild(ObjReplyDetails).
        mnuautoentries_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Empties AutoreplyDetails after confirmation, in the same pattern as the inbox and outbox
    ''' deletes.
    ''' </summary>
    Private Sub DeleteAReplyEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAReplyEntryToolStripMenuItem.Click
        Dim rtn As String
        rtn = MessageBox.Show("Are You Sure Want To Delete All Records From Auto Reply?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rtn = DialogResult.Yes Then
            com = New OleDb.OleDbCommand("delete from AutoreplyDetails", con)
            com.ExecuteNonQuery()
        End If
        Call RefreshCaption()
    End Sub

#Region "Navigation"
    Private Sub MDIParent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stores this instance in ObjMDI so that code outside this form, such as the register
        ' dialogs, can reach the main window.
        ObjMDI = Me
        ' Everything starts stopped: only the start items are offered.
        mnustopauto.Enabled = False
        stopautotool.Enabled = False
        mnustopsch.Enabled = False
        stopschtool.Enabled = False
        mnustopforward.Enabled = False
        stopforwardtool.Enabled = False
        StopResend.Enabled = False
        mnustopincoming.Enabled = False
        Call RefreshCaption()
        ' RefreshCaption runs once before the timer starts, so the first caption does not wait for
        ' a tick.
        Timer1.Enabled = True
        ' Lines, readers and writers that were running when the program ended start again.
        com = New OleDb.OleDbCommand("select * from autostart", con)
        dr = com.ExecuteReader
        ' Only the first row of autostart is read, and the columns below are looked up in it, so
        ' the table is expected to hold that row.
        dr.Read()
        For x = 1 To 20
            If dr("StartSMS" & x) = True Then StartLine(x, True)
        Next
        For x = 1 To 10
            ' Web readers 1 to 10 use their own columns, readfromweb1 to readfromweb10, and start
            ' through frmReadFromWeb.StartWebRead with the same index.
            If dr("readfromweb" & x) = True Then frmReadFromWeb.StartWebRead(x)
        Next
        If dr("inboxtodir") = True Then frmInboxToDirectory.StartInboxToDirectory()
        ' Closes the shared reader so that dr and con are free for the next command.
        dr.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Scheduled sending is polled: each tick runs SendScheduled only while StartSchedule is
        ' set. Because due rows are marked Processed, a later tick does not queue them again.
        If StartSchedule Then Call SendScheduled()
        Call RefreshCaption()
    End Sub

    ''' <summary>
    ''' The single-instance pattern of the handlers above: a closed (disposed) window is built
    ''' again, an open one is activated (brought to the front, in the state of the others).
    ''' </summary>
    Private Sub ShowChild(Of T As {Form, New})(ByRef holder As T)
        ' OrElse short-circuits, so IsDisposed is never read on a Nothing holder.
        If IsNothing(holder) OrElse holder.IsDisposed Then
            ' The New constraint lets the generic code build the form. Because holder is ByRef,
            ' the new instance is written back into the caller's variable, and the next click
            ' finds it there.
            holder = New T
            holder.MdiParent = Me
        End If
        ' Show and Activate run on both paths, so a new window and an existing one both end up in
        ' front.
        holder.Show()
        holder.Activate()
    End Sub

    ''' <summary>
    ''' One handler serves the button and the toolbar item. The form type built by ShowChild is
    ''' taken from the declared type of ObjInbox.
    ''' </summary>
    Private Sub cmdinbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdinbox.Click, inboxtool.Click
        ShowChild(ObjInbox)
    End Sub

    Private Sub cmdoutbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdoutbox.Click, outboxtool.Click
        ShowChild(ObjOutbox)
    End Sub

    Private Sub cmdsent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsent.Click, senttool.Click
        ShowChild(ObjSent)
    End Sub

    ''' <summary>The Failure window is the default instance, whose timer Start Resend drives.</summary>
    Private Sub cmdfailure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfailure.Click, failuretool.Click
        ' MdiParent is set on every click. Assigning the same parent again leaves an open window
        ' where it is.
        frmFailure.MdiParent = Me
        frmFailure.Show()
        frmFailure.Activate()
    End Sub

    Private Sub cmdcompose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcompose.Click, mnucompose.Click
        ShowChild(ObjCompose)
    End Sub

    Private Sub cmdcontact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcontact.Click, contacttool.Click
        ShowChild(ObjContacts)
    End Sub

    Private Sub cmdgroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgroup.Click, grouptool.Click
        ShowChild(ObjGroups)
    End Sub

    Private Sub cmdschedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschedule.Click, mnuschentries.Click
        ShowChild(ObjSchedule)
    End Sub

    Private Sub mnuallowed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuallowed.Click
        ShowChild(ObjAllowed)
    End Sub

    Private Sub mnunotallowed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnunotallowed.Click
        ShowChild(ObjNotAllowed)
    End Sub

    Private Sub mnutemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnutemplate.Click
        ShowChild(ObjTemplate)
    End Sub

    Private Sub mnukeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnukeyword.Click
        ShowChild(ObjKeywords)
    End Sub

    Private Sub mnuautoentries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuautoentries.Click
        ShowChild(ObjReplyDetails)
    End Sub

    Private Sub mnuexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuexit.Click
        ' Application.Exit closes all open forms and ends the message loop, children included.
        Application.Exit()
    End Sub

    ''' <summary>The counterpart of StopForwarder: forwarding runs in the pass over each received message.</summary>
    Sub StartForwarder()
        ' The forwarder and auto reply both write to status item 2, so the text shows whichever of
        ' the two changed last.
        StatusStrip.Items(2).Text = "Forwarder Started....."
        mnustartforward.Enabled = False
        startforwardtool.Enabled = False
        mnustopforward.Enabled = True
        stopforwardtool.Enabled = True
        ' GForward is set before the workers start. StopForwarder and mnustopauto_Click read this
        ' flag and the auto reply items to decide whether the workers can be released.
        GForward = True
        ' The forwarder and auto reply both start the workers through this same call.
        AutoReply.StartWorkers()
    End Sub

    Private Sub mnustartauto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustartauto.Click, startautotool.Click
        StatusStrip.Items(2).Text = "AutoReply Started....."
        mnustartauto.Enabled = False
        startautotool.Enabled = False
        mnustopauto.Enabled = True
        stopautotool.Enabled = True
        ' StartAutoReply is set before AutoReply.StartWorkers runs, the same order StartForwarder
        ' uses with GForward.
        StartAutoReply = True
        AutoReply.StartWorkers()
    End Sub

    ''' <summary>The workers stop too, unless the forwarder still needs them.</summary>
    Private Sub mnustopauto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustopauto.Click, stopautotool.Click
        StatusStrip.Items(2).Text = "AutoReply Stopped....."
        mnustartauto.Enabled = True
        startautotool.Enabled = True
        mnustopauto.Enabled = False
        stopautotool.Enabled = False
        StartAutoReply = False
        ' Slots 1 to 10 are cleared only when the forwarder is off as well, which mirrors the
        ' check on the auto reply items in StopForwarder.
        If Not GForward Then
            autoreplyflag = True
            For x = 1 To 10
                objAutoreply(x) = Nothing
            Next
        End If
    End Sub

    Private Sub mnustartsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustartsch.Click, startschtool.Click
        ' The schedule has its own status item, index 1, separate from the item the forwarder and
        ' auto reply share.
        StatusStrip.Items(1).Text = "Schedule Started....."
        mnustartsch.Enabled = False
        startschtool.Enabled = False
        mnustopsch.Enabled = True
        stopschtool.Enabled = True
        StartSchedule = True
        ' Sends what is already due at once, instead of waiting for the first Timer1 tick after
        ' the switch-on.
        Call SendScheduled()
    End Sub

    Private Sub mnustopsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustopsch.Click, stopschtool.Click
        StatusStrip.Items(1).Text = "Schedule Stopped....."
        mnustartsch.Enabled = True
        startschtool.Enabled = True
        mnustopsch.Enabled = False
        stopschtool.Enabled = False
        StartSchedule = False
    End Sub

    ''' <summary>Every UnProcessed schedule whose date and time have come goes to the outbox and is marked Processed.</summary>
    Sub SendScheduled()
        ' Each entry holds autono, mobileno, message, Channel and Priority at indexes 0 to 4, in
        ' the order used below.
        Dim due As New List(Of Object())
        com = New OleDb.OleDbCommand("select * from schedulesms where status='UnProcessed'", con)
        dr = com.ExecuteReader
        While dr.Read
            ' The date part of scheduledate and the time of day of scheduletime are joined and
            ' compared with Now. A row for today at 09:30 is due from 09:30:00 on, while a row
            ' from an earlier day is due whatever its time.
            If CDate(dr("scheduledate")).Date.Add(CDate(dr("scheduletime")).TimeOfDay) <= Now Then due.Add(New Object() {dr("autono"), dr("mobileno"), dr("message"), dr("Channel"), dr("Priority")})
        End While
        ' All due rows are collected first and the reader is closed before any row is queued or
        ' updated, so the updates do not run on con while the reader is still reading.
        dr.Close()
        For Each row As Object() In due
            QueueOutbox(row(1), row(2), row(3), row(4))
            ' OleDb matches ? placeholders by position. The name given to AddWithValue does not
            ' select the placeholder; the order of the parameters does.
            com = New OleDb.OleDbCommand("update schedulesms set status='Processed' where autono=?", con)
            com.Parameters.AddWithValue("@autono", row(0))
            ' Each row is marked Processed right after it is queued. If a later row fails, the
            ' rows already handled stay Processed, and the rest stay UnProcessed until a later
            ' call.
            com.ExecuteNonQuery()
        Next
    End Sub
#End Region

#Region "StartStopResend"
    ''' <summary>
    ''' Stops offering Start Resend and enables the Failure window's Timer1, the default instance
    ''' that cmdfailure_Click also shows.
    ''' </summary>
    Sub stResend()
        StartResend.Enabled = False
        StopResend.Enabled = True
        frmFailure.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Disables that same timer and restores the buttons, so only one of Start Resend and Stop
    ''' Resend is enabled at a time.
    ''' </summary>
    Sub spResend()
        frmFailure.Timer1.Enabled = False
        StartResend.Enabled = True
        StopResend.Enabled = False
    End Sub
#End Region

End Class
