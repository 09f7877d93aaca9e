' Declares part of a designer-generated Windows Forms class. It holds sets of controls numbered 11
' to 15, each made of user, pass, mobid, fetch and maxqsize text boxes and a check box, along with
' panels, combo boxes and buttons. Its class-level fields hold a random generator, account and
' queue settings, loop counters, and the state of a web request and its reply, all shared by every
' member of the form.
Imports System.IO
Imports System.Data.OleDb
Imports System.Net
Imports System.Web.HttpUtility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReadFromWeb
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other code in the project reach each control and lets methods bind to
    ''' its events with Handles clauses; each field stays Nothing until the designer's setup code
    ''' assigns it.
    ''' </summary>
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents txtpass15 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetch15 As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxqsize15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each panel is declared just before two combo boxes and one numbered control set, and the
    ''' panel number plus the set number is 31 in every case here, so Panel17 precedes set 14 and
    ''' Panel20 precedes set 11.
    ''' </summary>
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobid14 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtuser14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents txtpass14 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetch14 As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxqsize14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobid13 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents txtuser13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents txtpass13 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetch13 As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxqsize13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobid12 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents txtuser12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents txtpass12 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetch12 As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxqsize12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobid11 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents txtuser11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents txtpass11 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetch11 As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxqsize11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dim at class level makes a Private field; r stays Nothing until a New Random is assigned to
    ''' it, and the Integer fields below start at 0.
    ''' </summary>
    Dim r As Random
    Dim num As Integer
    Dim pname As String
    Dim mobid As String
    Dim qpath As String
    Dim uname As String
    Dim pword As String
    Dim fsize As Integer
    Dim qsize As Integer
    Dim wdelay As Integer
    Dim qdelay As Integer

    ''' <summary>
    ''' These counters live on the form rather than inside a method, so whatever value one method
    ''' leaves in them is what the next method to read them sees.
    ''' </summary>
    Dim no As Integer
    Dim k As Integer
    Dim j As Integer
    Dim i As Integer
    Dim mobstr As String
    Dim messtr As String
    Dim mob As String
    Dim mob1 As String
    Dim path As String


    ''' <summary>
    ''' WebRequest.GetResponse returns a WebResponse, so storing it in response needs a conversion
    ''' to HttpWebResponse, and that conversion fails for a reply to a non-HTTP request.
    ''' </summary>
    Dim webreq As Net.WebRequest
    Dim response As Net.HttpWebResponse
    Dim st As IO.Stream
    Dim sr As IO.StreamReader
    ''' <summary>
    ''' These String fields start as Nothing, so calling a String method on one before it is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Dim newurl As String
    Dim mainanswer As String
    Dim answer As String
    Dim returnstr As String
    Dim logindata As String

End Class
