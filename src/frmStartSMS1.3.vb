' Stops SMS channels and resets their display on the frmStartSMS1 form. The single-stop handlers
' cover channels 16 to 20, the stop-all handler covers 11 to 20, and one handler clears the logs.
' All of them share state kept outside this file: the per-channel arrays SMSflag, thrSMSCall and
' SMSLog, each indexed by channel number, plus the shared command com1 and connection con. Each
' single stop first saves the stopped state to the autostart table, then updates the buttons, the
' flag, the thread slot, the signal picture and the number label.
Imports System.Data.OleDb
Imports System.Web
Imports System.IO.Ports
Imports System.Data.SqlClient

Partial Public Class frmStartSMS1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The database update runs before any UI change. If ExecuteNonQuery throws, for example
    ''' because con is not open, the handler ends and the buttons keep their running state.
    ''' </summary>
    Private Sub cmdstop16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop16.Click
        ' The update has no WHERE clause, so every row in autostart gets StartSMS16 set to false.
        com1 = New OleDbCommand("update autostart set StartSMS16=false", con)
        com1.ExecuteNonQuery()

        ' Swapping the buttons leaves only start pressable. cmdstopall reads cmdstart16.Enabled to
        ' decide whether this channel still counts as running.
        cmdstart16.Enabled = True
        cmdstop16.Enabled = False

        ' Every stop path in this file sets the channel's SMSflag slot to True, at index 16 here.
        SMSflag(16) = True

        ' Setting the slot to Nothing drops this form's reference only. It does not by itself end
        ' a thread that is already running.
        thrSMSCall(16) = Nothing

        ' The image path is AppPath followed by a relative resource path. If the file cannot be
        ' loaded, Load throws and the mobile number label below is not reset.
        PBSignal16.Load(AppPath & "/Resources/Signal_strength_0.png")
        lblmobno16.Text = "(Mobile No)"
    End Sub

    ''' <summary>
    ''' Runs the same steps as the channel 16 handler, using StartSMS17 and index 17.
    ''' </summary>
    Private Sub cmdstop17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop17.Click
        com1 = New OleDbCommand("update autostart set StartSMS17=false", con)
        com1.ExecuteNonQuery()

        cmdstart17.Enabled = True
        cmdstop17.Enabled = False

        SMSflag(17) = True

        thrSMSCall(17) = Nothing

        PBSignal17.Load(AppPath & "/Resources/Signal_strength_0.png")
        lblmobno17.Text = "(Mobile No)"
    End Sub

    ''' <summary>
    ''' Runs the same steps as the channel 16 handler, using StartSMS18 and index 18.
    ''' </summary>
    Private Sub cmdstop18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop18.Click
        com1 = New OleDbCommand("update autostart set StartSMS18=false", con)
        com1.ExecuteNonQuery()

        cmdstart18.Enabled = True
        cmdstop18.Enabled = False

        SMSflag(18) = True

        thrSMSCall(18) = Nothing

        PBSignal18.Load(AppPath & "/Resources/Signal_strength_0.png")
        lblmobno18.Text = "(Mobile No)"
    End Sub

    ''' <summary>
    ''' Runs the same steps as the channel 16 handler, using StartSMS19 and index 19.
    ''' </summary>
    Private Sub cmdstop19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop19.Click
        com1 = New OleDbCommand("update autostart set StartSMS19=false", con)
        com1.ExecuteNonQuery()

        cmdstart19.Enabled = True
        cmdstop19.Enabled = False

        SMSflag(19) = True

        thrSMSCall(19) = Nothing
        PBSignal19.Load(AppPath & "/Resources/Signal_strength_0.png")
        lblmobno19.Text = "(Mobile No)"
    End Sub

    ''' <summary>
    ''' Runs the same steps as the channel 16 handler, using StartSMS20 and index 20.
    ''' </summary>
    Private Sub cmdstop20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop20.Click
        com1 = New OleDbCommand("update autostart set StartSMS20=false", con)
        com1.ExecuteNonQuery()

        cmdstart20.Enabled = True
        cmdstop20.Enabled = False

        SMSflag(20) = True

        thrSMSCall(20) = Nothing

        PBSignal20.Load(AppPath & "/Resources/Signal_strength_0.png")
        lblmobno20.Text = "(Mobile No)"
    End Sub

    ''' <summary>
    ''' Overwrites the log slots for channels 11 to 20 with a single space. The text boxes only
    ''' change when other code copies SMSLog into them.
    ''' </summary>
    Private Sub cmdclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclear.Click
        SMSLog(11) = " "
        SMSLog(12) = " "
        SMSLog(13) = " "
        SMSLog(14) = " "
        SMSLog(15) = " "
        SMSLog(16) = " "
        SMSLog(17) = " "
        SMSLog(18) = " "
        SMSLog(19) = " "
        SMSLog(20) = " "
    End Sub

    ''' <summary>
    ''' Stops each running channel from 11 to 20 with the same UI, flag and thread steps as the
    ''' single handlers. It runs no update on autostart, so the stored StartSMS columns keep their
    ''' values.
    ''' </summary>
    Private Sub cmdstopall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopall.Click
        ' In VB, Not binds more loosely than "=", so this reads Not (cmdstart11.Enabled = True).
        ' For example, with start disabled and stop enabled the test is Not False, which is True,
        ' so the channel is reset. A channel whose start button is already enabled is skipped.
        If Not cmdstart11.Enabled = True Then

            cmdstart11.Enabled = True
            cmdstop11.Enabled = False

            SMSflag(11) = True

            thrSMSCall(11) = Nothing
            PBSignal11.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno11.Text = "(Mobile No)"

        End If
        If Not cmdstart12.Enabled = True Then

            cmdstart12.Enabled = True
            cmdstop12.Enabled = False

            SMSflag(12) = True

            thrSMSCall(12) = Nothing
            PBSignal12.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno12.Text = "(Mobile No)"
        End If
        If Not cmdstart13.Enabled = True Then

            cmdstart13.Enabled = True
            cmdstop13.Enabled = False

            SMSflag(13) = True

            thrSMSCall(13) = Nothing
            PBSignal13.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno13.Text = "(Mobile No)"
        End If
        If Not cmdstart14.Enabled = True Then

            cmdstart14.Enabled = True
            cmdstop14.Enabled = False

            SMSflag(14) = True

            thrSMSCall(14) = Nothing
            PBSignal14.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno14.Text = "(Mobile No)"
        End If
        If Not cmdstart15.Enabled = True Then

            cmdstart15.Enabled = True
            cmdstop15.Enabled = False

            SMSflag(15) = True

            thrSMSCall(15) = Nothing
            PBSignal15.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno15.Text = "(Mobile No)"
        End If
        If Not cmdstart16.Enabled = True Then

            cmdstart16.Enabled = True
            cmdstop16.Enabled = False

            SMSflag(16) = True

            thrSMSCall(16) = Nothing
            PBSignal16.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno16.Text = "(Mobile No)"
        End If
        If Not cmdstart17.Enabled = True Then

            cmdstart17.Enabled = True
            cmdstop17.Enabled = False

            SMSflag(17) = True

            thrSMSCall(17) = Nothing
            PBSignal17.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno17.Text = "(Mobile No)"
        End If
        If Not cmdstart18.Enabled = True Then

            cmdstart18.Enabled = True
            cmdstop18.Enabled = False

            SMSflag(18) = True

            thrSMSCall(18) = Nothing
            PBSignal18.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno18.Text = "(Mobile No)"
        End If
        If Not cmdstart19.Enabled = True Then

            cmdstart19.Enabled = True
            cmdstop19.Enabled = False

            SMSflag(19) = True

            thrSMSCall(19) = Nothing
            PBSignal19.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno19.Text = "(Mobile No)"

        End If
        If Not cmdstart20.Enabled = True Then

            cmdstart20.Enabled = True
            cmdstop20.Enabled = False

            SMSflag(20) = True

            thrSMSCall(20) = Nothing

            PBSignal20.Load(AppPath & "/Resources/Signal_strength_0.png")
            lblmobno20.Text = "(Mobile No)"

        End If
        ' These lines run even when no channel was running, so stop-all always ends with start-all
        ' enabled and itself disabled.
        cmdstartall.Enabled = True
        cmdstopall.Enabled = False
    End Sub

    ''' <summary>
    ''' Each log box selects all of its text on a click, so a single click highlights the whole log.
    ''' </summary>
    Private Sub txtlog11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog11.Click
        txtlog11.SelectAll()
    End Sub

    Private Sub txtlog12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog12.Click
        txtlog12.SelectAll()
    End Sub

    Private Sub txtlog13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog13.Click
        txtlog13.SelectAll()
    End Sub

    Private Sub txtlog14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog14.Click
        txtlog14.SelectAll()
    End Sub

    Private Sub txtlog15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog15.Click
        txtlog15.SelectAll()
    End Sub

    Private Sub txtlog16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog16.Click
        txtlog16.SelectAll()
    End Sub

    Private Sub txtlog17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog17.Click
        txtlog17.SelectAll()
    End Sub

    Private Sub txtlog18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog18.Click
        txtlog18.SelectAll()
    End Sub

    Private Sub txtlog19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog19.Click
        txtlog19.SelectAll()
    End Sub

    Private Sub txtlog20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog20.Click
        txtlog20.SelectAll()
    End Sub

    Private Sub GroupBox16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox16.Enter

    End Sub
End Class
