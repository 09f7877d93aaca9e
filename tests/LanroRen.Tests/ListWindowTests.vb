''' <summary>
''' Drives the list-editing windows through their add, edit, delete and save buttons, then checks
''' the messages shown and the rows stored. Add clicks add, fills the window's Inputs in order and
''' saves. Said holds the messages shown, in order.
''' </summary>
Public Class ListWindowTests
    Sub New()
        NewDatabase()
        Answer(DialogResult.OK)
    End Sub

    Private Sub Add(ByVal f As TableWindow, ByVal ParamArray values() As String)
        f.cmdadd.PerformClick()
        For i As Integer = 0 To values.Length - 1
            f.Inputs(i).Text = values(i)
        Next
        f.cmdsave.PerformClick()
    End Sub

    <Fact>
    Sub GroupsRefuseARepeatedOrEmptyName()
        Dim f As New frmGroups
        f.Show()
        Add(f, "HR")
        Add(f, "Sales")
        ' "hr" repeats HR in another case and must be refused, as must the empty name, so only two
        ' groups remain.
        Add(f, "hr")
        Add(f, "")
        Assert.Equal({"hr already Exist.", "Please Enter Group Name."}, Said.ToArray())
        Assert.Equal(CLng(2), Scalar("select count(*) from GroupMaster"))
        f.Close()
    End Sub

    <Fact>
    Sub ContactsAreAddedEditedAndDeleted()
        Exec("insert into GroupMaster values('HR')")
        Dim f As New frmContacts
        f.Show()
        Add(f, "Asha", "9876500001", "HR")
        Add(f, "Bala", "9876500002", "HR")
        ' The rows are expected in the order added, so row 0 is Asha and row 1 is Bala.
        f.lsvrows.Items(0).Selected = True
        f.cmdedit.PerformClick()
        f.Inputs(1).Text = "9876500009"
        f.cmdsave.PerformClick()
        Assert.Equal("9876500009", Scalar("select mobileno from contacts where contactname='Asha'"))
        f.lsvrows.Items(1).Selected = True
        f.cmddelete.PerformClick()
        Assert.Equal(CLng(1), Scalar("select count(*) from contacts"))
        f.Close()
    End Sub

    <Fact>
    Sub TheForwarderWindowListsTheGroupsAndKeywords()
        Dim k As New frmKeywords
        k.Show()
        Add(k, "BAL", "Your balance is 10")
        k.Close()
        Exec("insert into GroupMaster values('HR')")
        Dim f As New frmForward
        Open(f)
        Assert.Contains("HR", f.chkgroup.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        Assert.Contains("BAL", f.cmbkeyword.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        f.addtool1.PerformClick()
        f.txtmobile.Text = "9876500001"
        f.chkgroup.SetItemChecked(0, True)
        f.savetool1.PerformClick()
        ' Saving without a channel is refused before anything is stored.
        Assert.Equal("Please Select Channel.", Said(0))
        Open(f)
        f.cmbchannel.Text = "Channel1"
        f.savetool1.PerformClick()
        ' Checked groups are stored with quotes around each name.
        Assert.Equal("'HR'", Scalar("select groupname from forwarder where mobileno='9876500001'"))
        f.Close()
    End Sub
End Class
