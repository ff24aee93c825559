' Handles the query form's toolbar buttons. Export copies the grid's headers and cells into a new,
' visible Excel workbook through late-bound COM. Backup and restore copy icu.mdb between the
' startup folder's database directory and one fixed folder under My Documents, so restore only
' finds a file that backup placed there. Import appends 基本信息 rows from C:\icu.mdb and then removes
' fully duplicate rows. Restore and import rebind the grid through jbxx() afterwards.
Imports System.IO

Partial Public Class 查询
    Inherits System.Windows.Forms.Form

    Private Sub dcButton_Click(sender As Object, e As EventArgs) Handles dcButton.Click
        If jbxxDGV.Rows.Count <= 0 Then
            MessageBox.Show("没有可以导出的数据", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' CreateObject binds to Excel at run time, so Excel must be installed, and every later
        ' member call is resolved late.
        Dim Excel_Application = CreateObject("Excel.Application")
        Dim ExcelWorkbook = Excel_Application.workbooks.add

        '写标题
        Dim i, j, k As Integer
        For i = 1 To jbxxDGV.Columns.Count
            ' Excel cells are 1-based while grid columns are 0-based, hence i - 1. Row 1 holds the
            ' headers.
            ExcelWorkbook.worksheets(1).cells(1, i) = jbxxDGV.Columns(i - 1).HeaderCell.Value
        Next
        '写数据
        Dim myData(jbxxDGV.Rows.Count - 1, jbxxDGV.Columns.Count - 1) As Object
        For j = 1 To jbxxDGV.Rows.Count
            For k = 1 To jbxxDGV.Columns.Count
                ' Guid cells are written as their text form, and every other value is passed
                ' unchanged into the array.
                If (jbxxDGV.Item(k - 1, j - 1).Value.GetType().ToString() <> "System.Guid") Then
                    myData(j - 1, k - 1) = jbxxDGV.Item(k - 1, j - 1).Value
                Else
                    myData(j - 1, k - 1) = jbxxDGV.Item(k - 1, j - 1).Value.ToString
                End If


            Next k
            Next j
            ' One Range assignment writes the whole array below the headers. For example, 3 rows
            ' and 4 columns resize A2 to A2:D4.
            ExcelWorkbook.worksheets(1).range("A2").Resize(jbxxDGV.Rows.Count, jbxxDGV.Columns.Count).Value = myData
        ExcelWorkbook.worksheets(1).Cells.EntireColumn.AutoFit()
        ' The workbook is only shown and never saved here, so the user decides whether to keep it.
        Excel_Application.visible = True
        ExcelWorkbook = Nothing
        Excel_Application = Nothing
    End Sub
    Private Sub dyButton_Click(sender As Object, e As EventArgs) Handles dyButton.Click
        APACHE_II评分查询.Show()
        ' The score form is always shown, but column 2 of the chosen row is copied into its ZyhTB
        ' only when RowIndex is non-negative and the grid has rows.
        If RowIndex >= 0 And jbxxDGV.Rows.Count > 0 Then
            APACHE_II评分查询.ZyhTB.Text = jbxxDGV.Rows(RowIndex).Cells(2).Value
        End If
    End Sub
    Private Sub BfButton_Click(sender As Object, e As EventArgs) Handles BfButton.Click
        ' The trailing backslash lets the file name be appended directly. Restore builds the same
        ' path, which pairs the two handlers.
        Dim targetPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\ICU信息化系统数据备份\"
        Dim TDD As New DirectoryInfo(targetPath)
        If TDD.Exists = False Then
            My.Computer.FileSystem.CreateDirectory(targetPath)
        End If
        Dim newFilePath As String = Application.StartupPath & "\database\icu.mdb"
        Dim targetFilePath As String = targetPath & "icu.mdb"
        Dim targetdb As New System.IO.FileInfo(targetFilePath)
        ' Only one backup slot exists. Answering No keeps the older copy, and the prompt shows its
        ' last write time.
        If targetdb.Exists = True Then
            If MsgBox("数据库备份文件已经存在" & vbCrLf & "数据库备份地址：我的文档\ICU信息化系统数据备份\" & vbCrLf & "数据库备份文件名：icu.mdb" & vbCrLf & "备份时间:" & targetdb.LastWriteTime & vbCrLf & "是否替换？", MsgBoxStyle.YesNo, "警告") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        ' The final True overwrites any existing backup.
        My.Computer.FileSystem.CopyFile(newFilePath, targetFilePath, True)
        MsgBox("数据库备份成功")
    End Sub

    Private Sub HfButton_Click(sender As Object, e As EventArgs) Handles HfButton.Click
        Dim targetPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\ICU信息化系统数据备份\"

        Dim newFilePath As String = Application.StartupPath & "\database\icu.mdb"
        Dim targetFilePath As String = targetPath & "icu.mdb"
        Dim targetdb As New System.IO.FileInfo(targetFilePath)
        If Not targetdb.Exists = True Then
            MsgBox("没有在 我的文档\ICU信息化系统数据备份\ 中发现可以恢复的数据库！", MsgBoxStyle.Critical, "提示")
            Exit Sub
        End If
        ' The copy runs backup to live and overwrites the working database, so changes made since
        ' the backup are lost.
        If MsgBox("数据库备份地址：我的文档\ICU信息化系统数据备份\" & vbCrLf & "数据库备份文件名：icu.mdb" & vbCrLf & "待恢复的数据库备份时间:" & targetdb.LastWriteTime & vbCrLf & vbCrLf & "恢复数据库会丢失最近的数据，确定要恢复备份文件吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "确认") = MsgBoxResult.Yes Then
            My.Computer.FileSystem.CopyFile(targetFilePath, newFilePath, True)
            MsgBox("成功恢复数据库！", MsgBoxStyle.Information, "提示")
            ' The grid is rebound and the search text cleared before the query button reruns
            ' against the restored data.
            jbxxDGV.DataSource = jbxx()
            TextBox2.Text = ""
            cxButton.PerformClick()
        End If
    End Sub

    Private Sub GroupBox16_Enter(sender As Object, e As EventArgs) Handles GroupBox16.Enter

    End Sub

    Private Sub DrButton_Click(sender As Object, e As EventArgs) Handles DrButton.Click
        ' The source location is fixed, so the file to import must be copied there first.
        Dim newFilePath As String = "c:/icu.mdb"
        Dim newdb As New System.IO.FileInfo(newFilePath)
        If Not newdb.Exists = True Then
            MsgBox("没有发现可以导入的数据库！" & vbCrLf & "请复制其它数据库文件(icu.mdb)并放在C盘根目录下！", MsgBoxStyle.Critical, "提示")
            Exit Sub
        End If
        If MsgBox("导入后会以添加的形式加入现有的数据中？" & vbCrLf & "需导入的数据库最后修改时间:" & newdb.LastWriteTime & vbCrLf & "确定要导入到新的数据库中吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "确认") = MsgBoxResult.Yes Then
            ' Order matters: merge the imported rows first, then copy DISTINCT rows to a temp
            ' table, empty the table and refill it. Only rows equal in every column collapse, so
            ' duplicates already in the local table are removed too. The local tables need no
            ' qualifier, as the connection is icu.mdb's; the other file is named in brackets.
            Dim imported As Boolean = DBOperate("insert into 基本信息 Select * From [C:\icu.mdb].基本信息") IsNot Nothing
            DBOperate("Select distinct * into 临时表 from 基本信息")
            DBOperate("delete from 基本信息")
            DBOperate("insert into 基本信息 Select * From 临时表")
            DBOperate("DROP TABLE 临时表")
            ' The grid is reloaded after the deduplication, so it shows the merged table.
            jbxxDGV.DataSource = jbxx()
            ' Success is told only when the rows from C:\ were appended.
            MsgBox(If(imported, "成功导入数据库,已自动删除完全重复的数据记录！", "导入失败"), MsgBoxStyle.Information, "提示")
        End If
    End Sub
End Class
