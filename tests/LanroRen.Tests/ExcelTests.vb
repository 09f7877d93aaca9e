Imports Microsoft.Office.Interop

''' <summary>
''' Exports go to a new temp .xlsx that is answered into the window's file dialog, and the cells are
''' then read back through Excel.
''' </summary>
Public Class ExcelTests
    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
    End Sub

    Private Function Cells(ByVal file As String, ByVal address As String) As Object
        ' Each call opens the workbook in a new Excel instance and returns the value of the given
        ' range.
        Return New Excel.Application().Workbooks.Open(file).ActiveSheet.Range(address).Value
    End Function

    <Fact>
    Sub OutboxExportsItsRowsUnderTheTemplatesHeader()
        ' The Guid name keeps each run's file apart.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        QueueOutbox("9876500001", "first", "Channel1", 50)
        QueueOutbox("9876500002", "second", "Any", 60)
        Dim f As New frmOutbox
        Open(f)
        AnswerFile(f.SaveFileDialog1, file)
        f.exporttool.PerformClick()
        Assert.Equal("MobileNo", Cells(file, "A1"))
        Assert.Equal("Priority", Cells(file, "E1"))
        ' Rows follow the header newest first: the second queued message is on row 2 and the first
        ' on row 3.
        Assert.Equal("9876500002", Cells(file, "A2"))
        Assert.Equal("first", Cells(file, "B3"))
        f.Close()
    End Sub

    <Fact>
    Sub ScheduleExportKeepsTimesOfDayAndFailureExportHeadsEachColumn()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        ' The time of day is stored on Date.MinValue, so only 21:28 carries meaning.
        Exec("insert into schedulesms(mobileno, message, scheduledate, scheduletime, Channel, Priority, Status, Scheme) values('9876500001','later',?,?,'Any',50,'UnProcessed',0)", Today, Date.MinValue.AddHours(21).AddMinutes(28))
        Dim s As New frmSchedule
        Open(s)
        AnswerFile(s.SaveFileDialog1, file)
        s.exporttool.PerformClick()
        ' The export must write the time alone, read back as a TimeSpan, not as the full date.
        Assert.Equal(New TimeSpan(21, 28, 0), Cells(file, "D2"))
        s.Close()
        Exec("insert into notsend(MobileNo, Message, CreatedDtTime, Channel, ProcessChnl) values('9876500001','again',?,'Any','Channel1')", Now)
        Dim f As New frmFailure
        Open(f)
        ' The separate name keeps the failure export away from the schedule file.
        file = file.Replace(".xlsx", "-failure.xlsx")
        AnswerFile(f.SaveFileDialog1, file)
        f.exporttool.PerformClick()
        Assert.Equal("ProcessChnl", Cells(file, "E1"))
        Assert.Equal("Channel1", Cells(file, "E2"))
        f.Close()
    End Sub

    <Fact>
    Sub ForwarderRulesAreImportedFromSheet1()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        ' The copy of DummyManager.xlsx supplies Sheet1 in the layout the import reads.
        IO.File.Copy(Path.Combine(AppPath, "Data", "DummyManager.xlsx"), file)
        Dim book As Excel.Workbook = New Excel.Application().Workbooks.Open(file)
        Dim rows()() As String = {New String() {"9876500001", "0", "0", " -fwd", "Channel1", "", "'HR'", "True", "False"}, New String() {"9876500002", "1", "5", "", "Any", "", "'Sales'", "False", "True"}}
        For r As Integer = 0 To 1
            For c As Integer = 0 To 8
                ' ChrW(65 + c) gives columns A to I, and the data starts on row 2 under the
                ' header.
                book.Worksheets("Sheet1").Range(ChrW(65 + c) & (r + 2)).Value = rows(r)(c)
            Next
        Next
        book.Save()
        Dim f As New frmForward
        Open(f)
        AnswerFile(f.OpenFileDialog1, file)
        f.importtool1.PerformClick()
        Assert.Equal(CLng(2), Scalar("select count(*) from forwarder"))
        Assert.Equal(2, f.lsvforwarder.Items.Count)
        ' The second row's ninth value, True, must land in the reply column.
        Assert.Equal(True, Scalar("select reply from forwarder where mobileno='9876500002'"))
        f.Close()
    End Sub
End Class
