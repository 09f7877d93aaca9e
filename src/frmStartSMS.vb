' Declares the controls and working fields of a Windows Forms window made of ten parallel panels
' numbered 1 to 10. The suffix n ties each panel's controls together: GroupBoxn, cmdstartn and
' cmdstopn, lblstatusn, lblmobilen, lbldetailn, lblinoutn, lblcomn, lblsmstypen, lblsn, lblfn,
' lblrn, lblspeedn, lblmobnon, a signal PictureBox, and TabPagen of TabControl1 holding txtlogn.
' Form-wide controls sit beside them: cmdstartall, cmdstopall, cmdclear, lbltotalspeed and Timer1.
' The private fields at the end exist once per form, so every panel shares one SerialPort and the
' same strings and counters.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmStartSMS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be named in a Handles clause; assigning a new control to
    ''' the field moves those handlers from the old instance to the new one, and setting it to
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Start and stop buttons come in one pair per panel, each in its own field, so a handler meant
    ''' to serve several panels must list every button in its Handles clause or be attached with
    ''' AddHandler.
    ''' </summary>
    Friend WithEvents cmdstop1 As System.Windows.Forms.Button
    Friend WithEvents cmdstart1 As System.Windows.Forms.Button
    ''' <summary>
    ''' lbls1, with lblf1 and lblr1 further down, belongs to panel 1 only through its suffix; the
    ''' same three labels repeat for panels 2 to 10.
    ''' </summary>
    Friend WithEvents lbls1 As System.Windows.Forms.Label
    Friend WithEvents lblstatus1 As System.Windows.Forms.Label
    Friend WithEvents lblmobile1 As System.Windows.Forms.Label
    Friend WithEvents lbldetail1 As System.Windows.Forms.Label
    Friend WithEvents lblinout1 As System.Windows.Forms.Label
    Friend WithEvents lblcom1 As System.Windows.Forms.Label
    Friend WithEvents lblsmstype1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1 is a System.Windows.Forms.Timer, so its Tick event runs on the UI thread and a
    ''' handler may write to the labels and text boxes directly; a Tick that runs longer than the
    ''' interval delays later ticks rather than overlapping them.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype2 As System.Windows.Forms.Label
    Friend WithEvents cmdstop2 As System.Windows.Forms.Button
    Friend WithEvents cmdstart2 As System.Windows.Forms.Button
    Friend WithEvents lblstatus2 As System.Windows.Forms.Label
    Friend WithEvents lblmobile2 As System.Windows.Forms.Label
    Friend WithEvents lbldetail2 As System.Windows.Forms.Label
    Friend WithEvents lblinout2 As System.Windows.Forms.Label
    Friend WithEvents lblcom2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype3 As System.Windows.Forms.Label
    Friend WithEvents cmdstop3 As System.Windows.Forms.Button
    Friend WithEvents cmdstart3 As System.Windows.Forms.Button
    Friend WithEvents lblstatus3 As System.Windows.Forms.Label
    Friend WithEvents lblmobile3 As System.Windows.Forms.Label
    Friend WithEvents lbldetail3 As System.Windows.Forms.Label
    Friend WithEvents lblinout3 As System.Windows.Forms.Label
    Friend WithEvents lblcom3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype4 As System.Windows.Forms.Label
    Friend WithEvents cmdstop4 As System.Windows.Forms.Button
    Friend WithEvents cmdstart4 As System.Windows.Forms.Button
    Friend WithEvents lblstatus4 As System.Windows.Forms.Label
    Friend WithEvents lblmobile4 As System.Windows.Forms.Label
    Friend WithEvents lbldetail4 As System.Windows.Forms.Label
    Friend WithEvents lblinout4 As System.Windows.Forms.Label
    Friend WithEvents lblcom4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype5 As System.Windows.Forms.Label
    Friend WithEvents cmdstop5 As System.Windows.Forms.Button
    Friend WithEvents cmdstart5 As System.Windows.Forms.Button
    Friend WithEvents lblstatus5 As System.Windows.Forms.Label
    Friend WithEvents lblmobile5 As System.Windows.Forms.Label
    Friend WithEvents lbldetail5 As System.Windows.Forms.Label
    Friend WithEvents lblinout5 As System.Windows.Forms.Label
    Friend WithEvents lblcom5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel 6's controls are declared later, from lblcom6 onward, rather than between panels 5 and
    ''' 7; none of these fields has an initializer, so declaration order has no effect and only the
    ''' suffix links a control to its panel.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype7 As System.Windows.Forms.Label
    Friend WithEvents cmdstop7 As System.Windows.Forms.Button
    Friend WithEvents cmdstart7 As System.Windows.Forms.Button
    Friend WithEvents lblstatus7 As System.Windows.Forms.Label
    Friend WithEvents lblmobile7 As System.Windows.Forms.Label
    Friend WithEvents lbldetail7 As System.Windows.Forms.Label
    Friend WithEvents lblinout7 As System.Windows.Forms.Label
    Friend WithEvents lblcom7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype8 As System.Windows.Forms.Label
    Friend WithEvents cmdstop8 As System.Windows.Forms.Button
    Friend WithEvents cmdstart8 As System.Windows.Forms.Button
    Friend WithEvents lblstatus8 As System.Windows.Forms.Label
    Friend WithEvents lblmobile8 As System.Windows.Forms.Label
    Friend WithEvents lbldetail8 As System.Windows.Forms.Label
    Friend WithEvents lblinout8 As System.Windows.Forms.Label
    Friend WithEvents lblcom8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype9 As System.Windows.Forms.Label
    Friend WithEvents cmdstop9 As System.Windows.Forms.Button
    Friend WithEvents cmdstart9 As System.Windows.Forms.Button
    Friend WithEvents lblstatus9 As System.Windows.Forms.Label
    Friend WithEvents lblmobile9 As System.Windows.Forms.Label
    Friend WithEvents lbldetail9 As System.Windows.Forms.Label
    Friend WithEvents lblinout9 As System.Windows.Forms.Label
    Friend WithEvents lblcom9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsmstype10 As System.Windows.Forms.Label
    Friend WithEvents cmdstop10 As System.Windows.Forms.Button
    Friend WithEvents cmdstart10 As System.Windows.Forms.Button
    Friend WithEvents lblstatus10 As System.Windows.Forms.Label
    Friend WithEvents lblmobile10 As System.Windows.Forms.Label
    Friend WithEvents lbldetail10 As System.Windows.Forms.Label
    Friend WithEvents lblinout10 As System.Windows.Forms.Label
    Friend WithEvents lblcom10 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmdclear, cmdstopall and cmdstartall carry no panel number, and no array or collection of
    ''' panels is declared, so code acting on several panels from these buttons has to address each
    ''' numbered field in turn.
    ''' </summary>
    Friend WithEvents cmdclear As System.Windows.Forms.Button
    Friend WithEvents cmdstopall As System.Windows.Forms.Button
    Friend WithEvents cmdstartall As System.Windows.Forms.Button
    ''' <summary>
    ''' TabControl1 pairs TabPagen with txtlogn for n from 1 to 10; only the selected page is
    ''' visible, but every text box exists throughout and can be written while its page is hidden.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog5 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog6 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog7 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog8 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog9 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The per-panel labels are interleaved with generic LabelN fields whose numbers do not follow
    ''' the panels, for example Label1 and Label2 beside panel 1 but Label4 and Label5 beside panel
    ''' 2, so a generic label's number says nothing about which panel it sits in.
    ''' </summary>
    Friend WithEvents lblf1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblf2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbls2 As System.Windows.Forms.Label
    Friend WithEvents lblf3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbls3 As System.Windows.Forms.Label
    Friend WithEvents lblf4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbls4 As System.Windows.Forms.Label
    Friend WithEvents lblf5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbls5 As System.Windows.Forms.Label
    Friend WithEvents lblf7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbls7 As System.Windows.Forms.Label
    Friend WithEvents lblf8 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbls8 As System.Windows.Forms.Label
    Friend WithEvents lblf9 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lbls9 As System.Windows.Forms.Label
    Friend WithEvents lblf10 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lbls10 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here each panel gains lblrn and lblspeedn alongside more generic labels, whose
    ''' numbering skips values.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblr1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblspeed1 to lblspeed10 are per panel while lbltotalspeed is a single form-wide label, so
    ''' the total only agrees with the panels if it is refreshed whenever a panel's speed label
    ''' changes.
    ''' </summary>
    Friend WithEvents lblspeed1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblr2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblspeed2 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblr3 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblspeed3 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblr4 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblspeed4 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblr5 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblspeed5 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' This block declares panel 6's counterparts of the controls every other panel has, ending
    ''' with GroupBox6.
    ''' </summary>
    Friend WithEvents lblcom6 As System.Windows.Forms.Label
    Friend WithEvents lblinout6 As System.Windows.Forms.Label
    Friend WithEvents lbldetail6 As System.Windows.Forms.Label
    Friend WithEvents lblmobile6 As System.Windows.Forms.Label
    Friend WithEvents lblstatus6 As System.Windows.Forms.Label
    Friend WithEvents cmdstart6 As System.Windows.Forms.Button
    Friend WithEvents cmdstop6 As System.Windows.Forms.Button
    Friend WithEvents lblsmstype6 As System.Windows.Forms.Label
    Friend WithEvents lbls6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblf6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblr6 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblspeed6 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblr7 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblspeed7 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lblr8 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblspeed8 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblr9 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblspeed9 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lblr10 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents lblspeed10 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbltotalspeed As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' PBSignal has no number yet is the first of the ten signal boxes, and PBSignal6 is declared
    ''' last; code that builds names such as "PBSignal" &amp; n will find no control named
    ''' PBSignal1.
    ''' </summary>
    Friend WithEvents PBSignal As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' lblmobno1 to lblmobno10 are distinct from lblmobile1 to lblmobile10; both sets exist for
    ''' every panel, so check which of the two a change is meant for.
    ''' </summary>
    Friend WithEvents lblmobno1 As System.Windows.Forms.Label
    Friend WithEvents lblmobno2 As System.Windows.Forms.Label
    Friend WithEvents lblmobno5 As System.Windows.Forms.Label
    Friend WithEvents lblmobno3 As System.Windows.Forms.Label
    Friend WithEvents lblmobno6 As System.Windows.Forms.Label
    Friend WithEvents lblmobno4 As System.Windows.Forms.Label
    Friend WithEvents lblmobno7 As System.Windows.Forms.Label
    Friend WithEvents lblmobno8 As System.Windows.Forms.Label
    Friend WithEvents lblmobno9 As System.Windows.Forms.Label
    Friend WithEvents lblmobno10 As System.Windows.Forms.Label
    ''' <summary>
    ''' comSerial is one SerialPort for the whole form and is not declared WithEvents, so no Handles
    ''' clause can bind to it and its events need AddHandler; SerialPort events such as DataReceived
    ''' run on a worker thread, so touching controls from them needs Invoke or BeginInvoke.
    ''' </summary>
    Private comSerial As System.IO.Ports.SerialPort
    ''' <summary>
    ''' str, s, s1, atccommand and IMEINO share this one String declaration and hold Nothing until
    ''' first assigned; calling a member such as Length on one before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private str, s, s1, atccommand, IMEINO As String
    ''' <summary>
    ''' totalcount, brate, databit and scnt start at 0 and are shared by all ten panels, so a count
    ''' kept here is not per panel; adding past 2,147,483,647 throws OverflowException under VB's
    ''' default checked integer arithmetic.
    ''' </summary>
    Private totalcount, brate, databit, scnt As Integer
    ''' <summary>
    ''' prt, stpbts and hand are Strings, also Nothing until assigned, so using one where a
    ''' SerialPort setting expects an enum or integer requires parsing it first, and parsing Nothing
    ''' or text that matches no value fails.
    ''' </summary>
    Private prt, stpbts, hand As String


#End Region

End Class
