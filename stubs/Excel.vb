' Stand-in for Microsoft Excel through Microsoft.Office.Interop.Excel (a host program, no COM
' here): the members the program calls. A workbook is read and written as a real .xlsx file by
' the MiniExcel package; cells are addressed as "A1".
Imports MiniExcelLibs

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Workbooks As New Workbooks

        ''' <summary>
        ''' Quit does nothing in this stub, whereas Excel's Quit shuts the Excel application down.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Public Function Open(ByVal filename As String) As Workbook
            Return New Workbook(filename)
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly FileName As String
        Public ReadOnly Worksheets As New Sheets

        Friend Sub New(ByVal filename As String)
            Me.FileName = filename
            For Each name As String In MiniExcel.GetSheetNames(filename)
                Dim sheet As New Worksheet
                Dim row As Integer = 0
                For Each r As IDictionary(Of String, Object) In MiniExcel.Query(filename, False, name)
                    row += 1
                    For Each cell As KeyValuePair(Of String, Object) In r
                        If cell.Value IsNot Nothing Then sheet.Range(cell.Key & row).Value = cell.Value
                    Next
                Next
                Worksheets.Items.Add(name, sheet)
            Next
        End Sub

        Public ReadOnly Property ActiveSheet() As Worksheet
            Get
                Return Worksheets.Items.Values.First()
            End Get
        End Property

        Public Sub Save()
            Dim book As New Dictionary(Of String, Object)
            For Each s As KeyValuePair(Of String, Worksheet) In Worksheets.Items
                book.Add(s.Key, s.Value.Rows())
            Next
            MiniExcel.SaveAs(FileName, book, False, overwriteFile:=True)
        End Sub

        ''' <summary>
        ''' saveChanges is ignored here, so nothing is written unless Save was called. Excel's Close
        ''' with saveChanges True saves the workbook.
        ''' </summary>
        Public Sub Close(Optional ByVal saveChanges As Boolean = False)
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly Items As New Dictionary(Of String, Worksheet)

        Default Public ReadOnly Property Item(ByVal name As String) As Worksheet
            Get
                Return Items(name)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly Cells As New Dictionary(Of String, Range)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Range(ByVal address As String) As Range
            Get
                If Not Cells.ContainsKey(address) Then Cells.Add(address, New Range With {.Address = address.ToUpperInvariant()})
                Return Cells(address)
            End Get
        End Property

        ''' <summary>The filled cells as rows of column letter to value, row 1 first.</summary>
        Friend Function Rows() As List(Of Dictionary(Of String, Object))
            Dim last As Integer = 0
            Dim lastCol As Char = "A"c
            For Each c As Range In Cells.Values
                If c.Value IsNot Nothing Then
                    last = Math.Max(last, c.Row)
                    If c.Column > lastCol Then lastCol = c.Column
                End If
            Next
            Dim result As New List(Of Dictionary(Of String, Object))
            For r As Integer = 1 To last
                Dim row As New Dictionary(Of String, Object)
                For col As Integer = AscW("A"c) To AscW(lastCol)
                    Dim key As String = ChrW(col) & r
                    Dim value As Object = If(Cells.ContainsKey(key), Cells(key).Value, Nothing)
                    ' A time of day is a Date on 30 Dec 1899; Excel keeps it as its fraction of a day.
                    If TypeOf value Is Date AndAlso CDate(value).Date = Date.FromOADate(0) Then value = TimeSpan.FromDays(CDate(value).ToOADate())
                    row.Add(ChrW(col), value)
                Next
                result.Add(row)
            Next
            Return result
        End Function
    End Class

    Public Class Range
        Friend Address As String
        Public Value As Object

        Friend ReadOnly Property Column() As Char
            Get
                ' Column is only the first character and Row is the rest, so this stub handles
                ' one-letter columns only. Excel also accepts addresses such as AA1.
                Return Address(0)
            End Get
        End Property

        Friend ReadOnly Property Row() As Integer
            Get
                Return CInt(Address.Substring(1))
            End Get
        End Property
    End Class

End Namespace
