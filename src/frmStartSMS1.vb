' Declares the controls and class-level variables of a Windows Forms form, as a partial class
' whose members are visible to every other part of frmStartSMS1. The controls fall into families
' keyed by a numeric suffix from 11 to 20. For each suffix there is an lblr label, an lblspeed
' label, an lblmobno label and a PBSignal picture box. Suffix 16 also has a group box, start and
' stop buttons and its own set of status labels. The private fields at the end hold strings and
' integers shared by every method of the class, so a value set in one handler is seen by the
' others.
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStartSMS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend makes each control reachable from other code in the same assembly, and WithEvents
    ''' lets methods of this class attach to its events through Handles clauses; each field stays
    ''' Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents lblf20 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lbls20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblr11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblspeed11 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblr12 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblspeed12 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblr13 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblspeed13 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblr14 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblspeed14 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblr15 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblspeed15 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only suffix 16 has the lblcom, lblinout, lbldetail, lblmobile, lblstatus and lblsmstype
    ''' labels and the cmdstart and cmdstop buttons; no other suffix from 11 to 20 has them among
    ''' these declarations.
    ''' </summary>
    Friend WithEvents lblcom16 As System.Windows.Forms.Label
    Friend WithEvents lblinout16 As System.Windows.Forms.Label
    Friend WithEvents lbldetail16 As System.Windows.Forms.Label
    Friend WithEvents lblmobile16 As System.Windows.Forms.Label
    Friend WithEvents lblstatus16 As System.Windows.Forms.Label
    Friend WithEvents cmdstart16 As System.Windows.Forms.Button
    Friend WithEvents cmdstop16 As System.Windows.Forms.Button
    Friend WithEvents lblsmstype16 As System.Windows.Forms.Label
    Friend WithEvents lbls16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblf16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblr16 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblspeed16 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblr17 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblspeed17 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lblr18 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblspeed18 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblr19 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblspeed19 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lblr20 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents lblspeed20 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbltotalspeed carries no suffix, so it is the one label in this list not tied to any of the
    ''' numbered families.
    ''' </summary>
    Friend WithEvents lbltotalspeed As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ten PBSignal boxes cover suffixes 11 to 20. PBSignal16 comes after 20, but the order of
    ''' declaration has no bearing on where the boxes appear or how they behave.
    ''' </summary>
    Friend WithEvents PBSignal11 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal12 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal13 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal14 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal15 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal17 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal18 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal19 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal20 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal16 As System.Windows.Forms.PictureBox
    Friend WithEvents lblmobno11 As System.Windows.Forms.Label
    Friend WithEvents lblmobno12 As System.Windows.Forms.Label
    Friend WithEvents lblmobno15 As System.Windows.Forms.Label
    Friend WithEvents lblmobno13 As System.Windows.Forms.Label
    Friend WithEvents lblmobno16 As System.Windows.Forms.Label
    Friend WithEvents lblmobno14 As System.Windows.Forms.Label
    Friend WithEvents lblmobno17 As System.Windows.Forms.Label
    Friend WithEvents lblmobno18 As System.Windows.Forms.Label
    Friend WithEvents lblmobno19 As System.Windows.Forms.Label
    Friend WithEvents lblmobno20 As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim is Private, so these fields are shared by every method of frmStartSMS1
    ''' across its partial files but hidden from other classes. The As clause applies to every name
    ''' before it, so str, s, s1 and atccommand are all String.
    ''' </summary>
    Dim str, s, s1, atccommand As String
    Dim IMEINO As String
    ''' <summary>
    ''' Integer fields start at 0 and String fields at Nothing, so a method that reads totalcount,
    ''' brate, databit, scnt, prt, stpbts or hand before any assignment gets those defaults; for
    ''' example, totalcount + 1 gives 1 on first use.
    ''' </summary>
    Dim totalcount As Integer
    Dim brate, databit, scnt As Integer
    Dim prt, stpbts, hand As String
End Class
