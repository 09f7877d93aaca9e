' Shows sample layouts of Excel, CSV and text files, chosen by one of five radio buttons. Load
' builds the image folder path and selects the first option. Every radio change then calls
' CheckSelection, which loads three matching pictures.
Option Compare Text

Public Class frmFileFormats
    Dim fpath As String
    Dim no As Integer

    Private Sub frmFileFormats_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmfileFormats_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ''''''''''''''Set FilePth
        Me.fpath = Replace(Application.StartupPath, "\bin\debug", "")
        Me.fpath = Me.fpath + "/Data/Sample Formats/"
        Me.rd1.Checked = True
        ' Called directly because setting Checked raises no event if rd1 was already checked.
        CheckSelection()
    End Sub

    Private Sub cmdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdok.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Option 3 loads Excel3.jpg, CSV3.jpg and Text3.jpg; with no button checked it falls through
    ''' to 5.
    ''' </summary>
    Private Sub CheckSelection()
        If rd1.Checked = True Then
            no = 1
        ElseIf rd2.Checked = True Then
            no = 2
        ElseIf rd3.Checked = True Then
            no = 3
        ElseIf rd4.Checked = True Then
            no = 4
        Else
            no = 5
        End If
        SetImage(Me.PictureBox1, Me.fpath & "Excel" & no & ".jpg")
        SetImage(Me.PictureBox2, Me.fpath & "CSV" & no & ".jpg")
        SetImage(Me.PictureBox3, Me.fpath & "Text" & no & ".jpg")
    End Sub

    Private Sub SetImage(ByVal pb As PictureBox, ByVal path As String)
        Dim old As Image = pb.Image
        pb.Image = Image.FromFile(path)
        ' The old image is disposed only after FromFile succeeds, so a missing file leaves the
        ' previous picture in place.
        If old IsNot Nothing Then old.Dispose()
    End Sub
    ''' <summary>
    ''' Fires on both checking and unchecking, so one switch may reload the images twice.
    ''' </summary>
    Private Sub rd1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd1.CheckedChanged
        CheckSelection()
    End Sub

    Private Sub rd2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd2.CheckedChanged
        CheckSelection()
    End Sub

    Private Sub rd3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd3.CheckedChanged
        CheckSelection()
    End Sub
    Private Sub rd4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd4.CheckedChanged
        CheckSelection()
    End Sub
    Private Sub rd5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd5.CheckedChanged
        CheckSelection()
    End Sub
End Class
