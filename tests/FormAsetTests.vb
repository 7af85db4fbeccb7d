Imports Xunit

' The dialog's jobs, run as the program joins them: the main window's button shows FormAset.
Public Class FormAsetTests
    Implements IDisposable

    ''' <summary>
    ''' Setting a default instance here to Nothing disposes it; the next read, here or in the
    ''' program, builds a new one.
    ''' </summary>
    Private ReadOnly Forms As My.MyProject.MyForms = My.MyProject.Forms

    Public Sub New()
        ' Points the shared inifile at a new empty temp file, so each test starts with no saved
        ' list.
        inifile = IO.Path.GetTempFileName()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Lets the next test's OpenDialog build fresh forms, not this test's.
        Forms.FormAset = Nothing
        Forms.FormMainB = Nothing
        IO.File.Delete(inifile)
    End Sub

    Private Function OpenDialog() As FormAset
        Forms.FormMainB.Show()
        ' Opens the dialog through FormMainB's own handler, which shows the same default instance.
        Forms.FormMainB.ButtonAset.PerformClick()
        Return Forms.FormAset
    End Function

    Private Function Names(ByVal grid As System.Windows.Forms.DataGridView) As String
        Dim s As String = ""
        ' Stops at Count - 2, leaving out the grid's last row.
        For i As Integer = 0 To grid.Rows.Count - 2
            s &= grid.Item(1, i).Value & ";"
        Next
        Return s
    End Function

    Private Function Headers() As String
        Dim s As String = ""
        For Each c As System.Windows.Forms.DataGridViewColumn In Forms.FormMainB.DataGridView1.Columns
            s &= c.HeaderText & ";"
        Next
        Return s
    End Function

    Private Sub Press(ByVal dlg As FormAset, ByVal row As Integer, ByVal button As System.Windows.Forms.Button)
        ' Clearing first leaves the chosen row as the only selected one.
        dlg.DGV1.ClearSelection()
        dlg.DGV1.Rows(row).Selected = True
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub Start_MainWindowOpensDialogWithDefaults()
        Dim app As New My.MyApplication()
        ' Both members are non-public, so reflection runs only the startup step that picks the
        ' main form, which must be the default FormMainB, without any message loop.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Assert.Same(Forms.FormMainB, GetType(My.MyApplication).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app))
        Assert.Equal("序号;文件名;文件路径;", Headers())
        Dim dlg = OpenDialog()
        Assert.True(dlg.Visible)
        Assert.Equal("创建日期;修改日期;大小;作者;", Names(dlg.DGV1))
        ' Column 0 stays empty for the default list; loaded lists are numbered.
        Assert.Null(dlg.DGV1.Item(0, 0).Value)
    End Sub

    <Fact>
    Public Sub Load_SavedList_OneNumberedRowPerName()
        ' The dialog's format: section sec1, key Aname, each name ended by ';'.
        IO.File.WriteAllText(inifile, "[sec1]" & vbCrLf & "Aname=大小;作者;" & vbCrLf, Text.Encoding.UTF8)
        Dim dlg = OpenDialog()
        Assert.Equal("大小;作者;", Names(dlg.DGV1))
        Assert.Equal(0, dlg.DGV1.Item(0, 0).Value)
        Assert.Equal(1, dlg.DGV1.Item(0, 1).Value)
    End Sub

    <Fact>
    Public Sub Reorder_SwapsWithNeighbourAndStopsAtLastName()
        Dim dlg = OpenDialog()
        ' Down on the last name, row 3, changes nothing.
        Press(dlg, 3, dlg.ButtonDown)
        Assert.Equal("创建日期;修改日期;大小;作者;", Names(dlg.DGV1))
        Assert.True(dlg.DGV1.Rows(3).Selected)
        ' Up swaps rows 3 and 2; the selection follows.
        Press(dlg, 3, dlg.ButtonUp)
        Assert.Equal("创建日期;修改日期;作者;大小;", Names(dlg.DGV1))
        Assert.True(dlg.DGV1.Rows(2).Selected)
        Assert.False(dlg.DGV1.Rows(3).Selected)
        Press(dlg, 0, dlg.ButtonDown)
        Assert.Equal("修改日期;创建日期;作者;大小;", Names(dlg.DGV1))
        Assert.True(dlg.DGV1.Rows(1).Selected)
    End Sub

    <Fact>
    Public Sub DeleteAndClear_RemoveNames()
        Dim dlg = OpenDialog()
        Press(dlg, 1, dlg.ButtonDelete)
        Assert.Equal("创建日期;大小;作者;", Names(dlg.DGV1))
        dlg.ButtonClear.PerformClick()
        Assert.Equal("", Names(dlg.DGV1))
    End Sub

    <Fact>
    Public Sub Save_WritesListAndRebuildsMainColumns_ClearedListKeepsThem()
        IO.File.WriteAllText(inifile, "[sec0]" & vbCrLf & "key=1" & vbCrLf, Text.Encoding.UTF8)
        Dim dlg = OpenDialog()
        Press(dlg, 0, dlg.ButtonDelete)
        dlg.ButtonSave.PerformClick()
        Assert.False(dlg.Visible)
        ' One column per saved name follows the three fixed ones; the next save drops 作者, so
        ' columns are rebuilt.
        Assert.Equal("序号;文件名;文件路径;修改日期;大小;作者;", Headers())
        Forms.FormMainB.ButtonAset.PerformClick()
        ' The reshown instance keeps its list, so row 2 is 作者.
        Press(dlg, 2, dlg.ButtonDelete)
        dlg.ButtonSave.PerformClick()
        Assert.Equal("序号;文件名;文件路径;修改日期;大小;", Headers())
        ' The existing sec0 stays; sec1 is appended after it.
        Assert.Equal({"[sec0]", "key=1", "[sec1]", "Aname=修改日期;大小;"}, IO.File.ReadAllLines(inifile))
        Forms.FormMainB.ButtonAset.PerformClick()
        dlg.ButtonClear.PerformClick()
        ' An empty list is saved as Aname= but leaves the columns unchanged.
        dlg.ButtonSave.PerformClick()
        Assert.Equal("序号;文件名;文件路径;修改日期;大小;", Headers())
        Assert.Equal("Aname=", IO.File.ReadAllLines(inifile)(3))
    End Sub
End Class
