' Holds the state of one instance: an OleDb connection built from ConStr when the instance is
' created, three command and reader pairs, string arrays, scalar fields, and a web request,
' response and stream.
Imports System.Data.OleDb
Public Class ReadInbox
    '---------------------------Connection ---------------------------
    Dim tcon1 As New OleDbConnection(ConStr)
    '---------------------------Command ---------------------------
    Dim tcom1 As OleDbCommand
    Dim tcom2 As OleDbCommand
    Dim tcom3 As OleDbCommand
    '---------------------------Data Reader ---------------------------
    Dim tdr1 As OleDbDataReader
    Dim tdr2 As OleDbDataReader
    Dim tdr3 As OleDbDataReader
    '---------------------------Array ---------------------------
    Dim m(100) As String
    ''' <summary>
    ''' The bounds are upper indices starting at 0, so m holds 101 elements and a holds 11.
    ''' </summary>
    Dim a(10) As String
    Dim pname As String
    Dim mobile As String
    Dim strdttime As String
    Dim message As String
    Dim no As Integer
    Dim p As Integer
    Dim i As Integer
    Dim dttm As Date

    Dim request As System.Net.WebRequest
    Dim response As System.Net.HttpWebResponse
    Dim st As System.IO.Stream
End Class
