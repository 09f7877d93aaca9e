Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Points the program at a new database made from its schema, and makes its main window.</summary>
Module TestDb
    Sub NewDatabase()
        AppPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c)
        ConStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(Path.GetTempPath(), "lanroren-" & Guid.NewGuid().ToString("N") & ".db")
        InCount = 20 : OutCount = 20 : SentCount = 20 : FailCount = 20 : DailyCount = 100
        ChannelStr = "Channel1,Channel2" : MobileFormat = "" : ThruInternet = False
        OpenDatabase()
        If ObjMDI Is Nothing Then ObjMDI = New MDIParent
    End Sub

    ''' <summary>A command of the program's OleDb (the name is System.Data's too, so it is made by type).</summary>
    Function Command(ByVal sql As String, Optional ByVal connection As Object = Nothing) As Object
        Return Activator.CreateInstance(GetType(MDIParent).Assembly.GetType("System.Data.OleDb.OleDbCommand"), sql, If(connection, con))
    End Function

    Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim c As Object = Command(sql)
        For Each v As Object In values
            c.Parameters.AddWithValue("?", v)
        Next
        c.ExecuteNonQuery()
    End Sub

    Function Scalar(ByVal sql As String) As Object
        Return Command(sql).ExecuteScalar()
    End Function

    ''' <summary>Shows a window and raises its Activated, as focus does (Xvfb has no window manager to give it).</summary>
    Sub Open(ByVal f As Form)
        f.Show()
        f.GetType().GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A mouse click on a control (PerformClick is only for buttons).</summary>
    Sub ClickOn(ByVal c As Control)
        c.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A mouse click in a grid's cell, pressed and let go, as the user gives it.</summary>
    Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        Dim r As Drawing.Rectangle = grid.GetCellDisplayRectangle(column, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each name As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {e})
        Next
    End Sub

    Public Said As New List(Of String)
    Private answering As Windows.Forms.Timer
    Private answerWith As DialogResult

    ''' <summary>From now on every message box is answered with this button; what they say goes to Said.</summary>
    Sub Answer(ByVal result As DialogResult)
        If answering IsNot Nothing Then answering.Dispose()
        Said.Clear()
        answerWith = result
        answering = New Windows.Forms.Timer With {.Interval = 20}
        AddHandler answering.Tick, AddressOf CloseBoxes
        answering.Start()
    End Sub

    Private fileDialog As FileDialog
    Private fileAnswer As String

    ''' <summary>The next time this file dialog opens, the file name is typed into it and it is accepted.</summary>
    Sub AnswerFile(ByVal dialog As FileDialog, ByVal file As String)
        fileDialog = dialog
        fileAnswer = file
    End Sub

    Private Function Field(ByVal o As Object, ByVal name As String) As Object
        Return GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o)
    End Function

    Private Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        Dim d As FileDialog = fileDialog
        If d IsNot Nothing AndAlso CType(Field(d, "fileNameComboBox"), Control).Visible Then
            fileDialog = Nothing
            CType(Field(d, "fileNameComboBox"), Control).Text = fileAnswer
            CType(Field(d, "openSaveButton"), Button).PerformClick()
        End If
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Said.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.DialogResult = answerWith
            End If
        Next
    End Sub

    ''' <summary>Lets the window's events run.</summary>
    Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub
End Module
