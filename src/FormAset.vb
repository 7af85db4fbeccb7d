''' <summary>
''' Lets the user edit an ordered list of attribute names and saves it as extra columns of
''' FormMainB.DataGridView1. Load fills DGV1 from the semicolon-joined "Aname" value in section
''' "sec1" of inifile, or from four default names when that value is empty. The move, delete and
''' clear buttons edit DGV1 in place. Save writes the list back to the INI file, then rebuilds the
''' main grid's columns from index 3 onward.
''' </summary>
Public Class FormAset
    Private Sub FormAset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim savetext As String
        Dim savenames() As String
        savetext = GetStrFromINI("sec1", "Aname", "", inifile)
        If savetext = "" Then
            DGV1.Rows.Add()
            DGV1.Item("colAname", 0).Value = "创建日期"
            DGV1.Rows.Add()
            DGV1.Item("colAname", 1).Value = "修改日期"
            DGV1.Rows.Add()
            DGV1.Item("colAname", 2).Value = "大小"
            DGV1.Rows.Add()
            DGV1.Item("colAname", 3).Value = "作者"
        Else
            ' Each saved name ends with ";", so the last split part is empty and is skipped:
            ' "a;b;" gives three parts, and the loop runs for indexes 0 and 1.
            savenames = savetext.Split(";")
            For i As Integer = 0 To savenames.Count - 2
                DGV1.Rows.Add(i, savenames(i))
            Next
        End If

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim savetext As String
        Dim i As Integer
        ' The last row is left out as the grid's blank new row, so three named rows give i = 0 to
        ' 2.
        For i = 0 To DGV1.Rows.Count - 2
            savetext = savetext & DGV1.Item("colAname", i).Value & ";"
        Next
        WriteStrINI("sec1", "Aname", savetext, inifile)
        ' An empty list is saved but leaves the main grid's columns unchanged.
        If GetStrFromINI("sec1", "Aname", "", inifile) <> "" Then
            ' Removes from the right so the indexes still to be removed stay valid; columns 0 to 2
            ' are kept.
            For k = FormMainB.DataGridView1.Columns.Count - 1 To 3 Step -1
                FormMainB.DataGridView1.Columns.RemoveAt(k)
            Next
            For i = 0 To DGV1.Rows.Count - 2
                FormMainB.DataGridView1.Columns.Add(i.ToString, DGV1.Item("colAname", i).Value)
                FormMainB.DataGridView1.Columns(i.ToString).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
            Next
        End If
        Me.Hide()
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        DGV1.Rows.Clear()
    End Sub

    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        On Error Resume Next
        If Me.DGV1.SelectedRows.Count > 1 Then
            MsgBox("只能选中一行移动哦！")
        Else
            Dim tempvalue As String
            Dim k As Integer
            k = Me.DGV1.SelectedRows(0).Index
            If k > -1 Then
                If k = 0 Then
                    MsgBox("第一行无法继续上移！")
                    Exit Sub
                End If
                ' Swaps the values in every column, so the whole row moves up by one.
                For i As Integer = 0 To Me.DGV1.ColumnCount - 1
                    tempvalue = Me.DGV1.Rows(k).Cells(i).Value
                    Me.DGV1.Rows(k).Cells(i).Value = Me.DGV1.Rows(k - 1).Cells(i).Value
                    Me.DGV1.Rows(k - 1).Cells(i).Value = tempvalue
                Next
            End If
            ' Moves the selection along with the row so repeated clicks keep moving it.
            Me.DGV1.Rows(k).Selected = False
            Me.DGV1.Rows(k - 1).Selected = True
        End If
    End Sub

    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        On Error Resume Next
        If Me.DGV1.SelectedRows.Count > 1 Then
            MsgBox("只能选中一行移动哦！")
        Else
            Dim tempvalue As String
            Dim k As Integer = -1
            k = Me.DGV1.SelectedRows(0).Index
            If k > -1 Then
                ' Rows.Count - 2 is the last named row, above the blank new row, so it cannot move
                ' down.
                If k = Me.DGV1.Rows.Count - 2 Then
                    Exit Sub
                End If
                For i As Integer = 0 To Me.DGV1.ColumnCount - 1
                    tempvalue = Me.DGV1.Rows(k).Cells(i).Value
                    Me.DGV1.Rows(k).Cells(i).Value = Me.DGV1.Rows(k + 1).Cells(i).Value
                    Me.DGV1.Rows(k + 1).Cells(i).Value = tempvalue
                Next
                Me.DGV1.Rows(k).Selected = False
                Me.DGV1.Rows(k + 1).Selected = True
            End If
        End If
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        ' If a removal raises an error, it is skipped and the remaining selected rows are still
        ' removed.
        On Error Resume Next
        For Each itemrow As DataGridViewRow In Me.DGV1.SelectedRows
            Me.DGV1.Rows.Remove(itemrow)
        Next
    End Sub

End Class
