Imports System.Data.OleDb
Imports System.IO.Ports

''' <summary>
''' Lists the serial ports, finds the GSM modems on them (AT, AT+CGSN) and gives the modems found
''' the channels Channel1, Channel2, ... in portsetting. Next opens the main window.
''' </summary>
Public Class frmDetectDevices
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each item shows the port name, then the IMEI or "No device", then the assigned channel.
    ''' </summary>
    Friend WithEvents lstports As New ListView
    Friend WithEvents cmdsearch As New Button
    Friend WithEvents cmdnext As New Button
    Friend WithEvents cmdclose As New Button

    Public Sub New()
        Me.Text = "Detect Devices"
        Me.ClientSize = New Size(520, 320)
        lstports.View = View.Details
        lstports.FullRowSelect = True
        lstports.Columns.Add("Port", 120)
        lstports.Columns.Add("IMEI", 180)
        lstports.Columns.Add("Channel", 120)
        lstports.SetBounds(12, 12, 496, 260)
        cmdsearch.Text = "Search"
        cmdsearch.SetBounds(12, 284, 90, 26)
        cmdnext.Text = "Next"
        cmdnext.SetBounds(322, 284, 90, 26)
        cmdnext.Visible = False
        cmdclose.Text = "Close"
        cmdclose.SetBounds(418, 284, 90, 26)
        Me.Controls.AddRange(New Control() {lstports, cmdsearch, cmdnext, cmdclose})
    End Sub

    Private Sub frmDetectDevices_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListPorts()
    End Sub

    ''' <summary>
    ''' Shown runs after the window is on screen, so it is visible while the probing runs; the
    ''' Search flag decides whether probing starts at all.
    ''' </summary>
    Private Sub frmDetectDevices_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Search Then SearchDevices()
    End Sub

    Private Sub ListPorts()
        Dim names() As String = SerialPort.GetPortNames()
        ' Names are sorted as strings, so COM10 comes before COM2.
        Array.Sort(names)
        lstports.Items.Clear()
        For Each p As String In names
            ' Two empty subitems are reserved so that SearchDevices can set SubItems(1) and
            ' SubItems(2).
            lstports.Items.Add(p).SubItems.AddRange(New String() {"", ""})
        Next
    End Sub

    ''' <summary>Probes every port; a port that does not answer in time is skipped.</summary>
    Sub SearchDevices()
        Dim p As SerialPort
        Dim imei As String
        Dim n As Integer = 0
        ' The ports are relisted to wipe earlier results, and portsetting is emptied so numbering
        ' starts again at Channel1.
        ListPorts()
        com = New OleDbCommand("delete from portsetting", con)
        com.ExecuteNonQuery()
        For Each li As ListViewItem In lstports.Items
            ObjMDIStatus("Searching " & li.Text)
            Try
                ' The port is opened with the same four values that the insert below stores beside
                ' the channel.
                p = ModemLine.OpenPort(li.Text, 9600, 8, 1, 0)
                imei = ModemLine.Probe(p)
                p.Close()
            Catch ex As Exception
                ' Any exception while opening or probing counts as no device on that port.
                imei = ""
            End Try
            If imei <> "" Then
                ' Only ports that answer take a number, so channels stay contiguous: modems on
                ' COM3 and COM7 become Channel1 and Channel2.
                n += 1
                li.SubItems(1).Text = imei
                li.SubItems(2).Text = "Channel" & n
                ' A positional insert, so the values must follow the table's column order.
                com = New OleDbCommand("insert into portsetting values(?,?,?,9600,8,1,0)", con)
                com.Parameters.AddWithValue("@channel", "Channel" & n)
                com.Parameters.AddWithValue("@imeino", imei)
                com.Parameters.AddWithValue("@portname", li.Text)
                com.ExecuteNonQuery()
            Else
                li.SubItems(1).Text = "No device"
            End If
            ' The search runs on the UI thread; DoEvents lets the list and status repaint between
            ' ports.
            Application.DoEvents()
        Next
        ObjMDIStatus(n & " Device(s) Found.")
    End Sub

    Private Sub ObjMDIStatus(ByVal text As String)
        ' Before the main window exists, progress goes to this window's caption instead.
        If ObjMDI IsNot Nothing Then ObjMDI.StatusStrip.Items(0).Text = text Else Me.Text = "Detect Devices - " & text
    End Sub

    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        SearchDevices()
    End Sub

    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        ' The main window becomes the global ObjMDI before this window closes.
        ObjMDI = New MDIParent
        ObjMDI.Show()
        Me.Close()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        ' When Next is visible, Close exits the whole application; otherwise it closes only this
        ' window.
        If cmdnext.Visible Then Application.Exit() Else Me.Close()
    End Sub
End Class
