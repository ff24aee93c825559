' Lists saved APACHE score records from the APACHE评分 table in a grid, filters them by name and
' admission number, and sums them up by score band. RowIndex is set by clicking a row, and each
' rebinding of the grid resets it to the first row. It picks the record that the delete, print and
' edit buttons act on, while the Excel export takes every grid row. Printing fills a ReoGrid
' template loaded with the form, turning each raw reading into points by range before showing a
' preview. Backup, restore and import work directly on the apache.mdb file under the startup
' folder, then reload the grid.
Imports System.IO
Imports unvell.ReoGrid.Print

Public Class APACHE_II评分查询

    ''' <summary>
    ''' Grid row that delete, print and edit act on. It is set from the clicked row and reset to 0
    ''' whenever the grid gets a new data source, so after any reload it points at the first row.
    ''' </summary>
    Private RowIndex As Integer
    ''' <summary>
    ''' Scratch values used only while printing. Each first holds the reading parsed by Val as text,
    ''' then is replaced by its points, or by "" when the cell is empty or its text is not
    ''' recognised.
    ''' </summary>
    Private T, MAP, P, R, PH, HCO3, PaO2, DO2, Na, K, Cr, WBC, HCT, GCSE, GCSV, GCSM As String

    Private Sub APACHE_II评分查询_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Binding here raises DataSourceChanged, which sets RowIndex to 0 before any button can
        ' use it.
        DataGridView1.DataSource = LoadClass()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ' A first count of visible rows; 统计 replaces it with its own count when it runs below.
        Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)

        ' The print template comes from an embedded resource and is loaded once per form instance;
        ' every print writes into this same sheet.
        Using excelms = New MemoryStream(My.Resources.DYtemplate)
            grid.Load(excelms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using

        ' With no text in Form1's YyTB the form is browse-only: the data and file buttons are
        ' disabled, RLabel is blanked and the band statistics are not run. The help button stays
        ' enabled.
        If Form1.YyTB.Text = "" Then
            Label11.Visible = True
            RLabel.Text = ""
            CxButton.Enabled = False
            DyButton.Enabled = False
            XgButton.Enabled = False
            ScButton.Enabled = False
            DcButton.Enabled = False
            DrButton.Enabled = False
            BfButton.Enabled = False
            HfButton.Enabled = False
        Else
            统计()
        End If

    End Sub

    ''' <summary>
    ''' Returns every record of the APACHE评分 table; the grid is set read-only first.
    ''' </summary>
    Function LoadClass() As System.Data.DataTable
        ' Displaying the recordset in the GridView
        DataGridView1.ReadOnly = True
        Return DBOperation2.DBOperate("SELECT * FROM APACHE评分")
    End Function

    ''' <summary>
    ''' Builds one of four queries from the two search boxes: name only, admission number only, both
    ''' joined with AND, or neither, which returns the whole table. Each filter is a substring LIKE
    ''' match. Single quotes are doubled, so input a'b becomes '%a''b%' and stays inside the SQL
    ''' string literal.
    ''' </summary>
    Public Function LoadClass1() As System.Data.DataTable
        ' Displaying the recordset in the GridView
        Dim mystr As String = ""
        If XmTB.Text <> "" And ZyhTB.Text = "" Then
            mystr = "select * from APACHE评分 where 姓名 like '%" & Replace(XmTB.Text, "'", "''") & "%'"
        End If

        If XmTB.Text = "" And ZyhTB.Text <> "" Then
            mystr = "select * from APACHE评分 where 住院号 like '%" & Replace(ZyhTB.Text, "'", "''") & "%'"
        End If

        If XmTB.Text <> "" And ZyhTB.Text <> "" Then
            mystr = "select * from APACHE评分 where 姓名 like '%" & Replace(XmTB.Text, "'", "''") & "%'and 住院号 like '%" & Replace(ZyhTB.Text, "'", "''") & "%'"
        End If

        If XmTB.Text = "" And ZyhTB.Text = "" Then
            mystr = "SELECT * FROM APACHE评分"
        End If

        Return DBOperation2.DBOperate(mystr)
    End Function
    ''' <summary>
    ''' Counts rows and averages column 9 for each band of the column 8 value, then writes the
    ''' count, the share of the total and the average into three boxes per band. The total is every
    ''' row whose column 8 value is at least 0. The below-10 and 10–15 bands are disjoint, but the
    ''' 15-and-above band overlaps 15–20, 20–25 and 25-and-above, so a row holding 22 is counted
    ''' both in 15-and-above and in 20–25.
    ''' </summary>
    Private Sub 统计()
        Dim Dfcs As Double = 0, f15cs As Double = 0, f10cs As Double = 0, f1015cs As Double = 0, f1520cs As Double = 0, f2025cs As Double = 0, f25cs As Double = 0
        Dim Dfl, fl15, fl10, fl1015, fl1520, fl2025, Fl25 As Double
        Dim I As Integer = 0
        ' Late binding compares each cell's Object value with the numbers. Every If is tested on
        ' its own, so one row can add to several bands.
        For I = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Cells(8).Value >= 0 Then
                Dfcs = Dfcs + 1
                ' The Decimal from Convert.ToDecimal is added into a Double, so all sums stay
                ' Double for the divisions below.
                Dfl += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
            If DataGridView1.Rows(I).Cells(8).Value >= 15 Then
                f15cs = f15cs + 1
                fl15 += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
            If DataGridView1.Rows(I).Cells(8).Value < 10 Then
                f10cs = f10cs + 1
                fl10 += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
            If DataGridView1.Rows(I).Cells(8).Value >= 10 And DataGridView1.Rows(I).Cells(8).Value < 15 Then
                f1015cs = f1015cs + 1
                fl1015 += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
            If DataGridView1.Rows(I).Cells(8).Value >= 15 And DataGridView1.Rows(I).Cells(8).Value < 20 Then
                f1520cs = f1520cs + 1
                fl1520 += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
            If DataGridView1.Rows(I).Cells(8).Value >= 20 And DataGridView1.Rows(I).Cells(8).Value < 25 Then
                f2025cs = f2025cs + 1
                fl2025 += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
            If DataGridView1.Rows(I).Cells(8).Value >= 25 Then
                f25cs = f25cs + 1
                Fl25 += Convert.ToDecimal(DataGridView1.Rows(I).Cells(9).Value)
            End If
        Next
        ' With no row at 0 or above, the total and the average show 0 instead of dividing by a
        ' zero count.
        If Dfcs = 0 Then
            Label5.Text = 0
            RLabel.Text = 0
        Else
            Label5.Text = Dfcs
            ' Mean of column 9 over the counted rows. "#.##" prints up to two decimals and drops
            ' trailing zeros, so a sum of 95 over 3 rows shows 31.67 and a sum of 90 over 3 rows
            ' shows 30.
            RLabel.Text = Format(Dfl / Dfcs, "#.##")
        End If

        ' Every band follows this pattern: a count of zero sets all three boxes to 0 and skips
        ' both divisions.
        If f15cs = 0 Then
            Pf15aTB.Text = 0
            Pf15bTB.Text = 0
            Pf15cTB.Text = 0
        Else
            Pf15aTB.Text = f15cs
            ' This divides two TextBox strings, which late binding turns into numbers. Label5 must
            ' already hold the total set above, so the total has to be written before any band.
            ' Example: 40 scored rows with 8 in this band give 8 / 40 * 100 = 20, shown as "20".
            Pf15bTB.Text = Format((Pf15aTB.Text / Label5.Text) * 100, "#.##")
            ' Average of column 9 within the band; for example, 3 rows holding 12, 18 and 24 give
            ' 18.
            Pf15cTB.Text = Format(fl15 / f15cs, "#.##")
        End If

        If f10cs = 0 Then
            Pf010aTB.Text = 0
            Pf010bTB.Text = 0
            Pf010cTB.Text = 0
        Else
            Pf010aTB.Text = f10cs
            Pf010bTB.Text = Format((Pf010aTB.Text / Label5.Text) * 100, "#.##")
            Pf010cTB.Text = Format(fl10 / f10cs, "#.##")
        End If

        If f1015cs = 0 Then
            Pf1015aTB.Text = 0
            Pf1015bTB.Text = 0
            Pf1015cTB.Text = 0
        Else
            Pf1015aTB.Text = f1015cs
            Pf1015bTB.Text = Format((Pf1015aTB.Text / Label5.Text) * 100, "#.##")
            Pf1015cTB.Text = Format(fl1015 / f1015cs, "#.##")
        End If

        If f1520cs = 0 Then
            Pf1520aTB.Text = 0
            Pf1520bTB.Text = 0
            Pf1520cTB.Text = 0
        Else
            Pf1520aTB.Text = f1520cs
            Pf1520bTB.Text = Format((Pf1520aTB.Text / Label5.Text) * 100, "#.##")
            Pf1520cTB.Text = Format(fl1520 / f1520cs, "#.##")
        End If

        If f2025cs = 0 Then
            Pf2025aTB.Text = 0
            Pf2025bTB.Text = 0
            Pf2025cTB.Text = 0
        Else
            Pf2025aTB.Text = f2025cs
            Pf2025bTB.Text = Format((Pf2025aTB.Text / Label5.Text) * 100, "#.##")
            Pf2025cTB.Text = Format(fl2025 / f2025cs, "#.##")
        End If

        If f25cs = 0 Then
            Pf25aTB.Text = 0
            Pf25bTB.Text = 0
            Pf25cTB.Text = 0
        Else
            Pf25aTB.Text = f25cs
            Pf25bTB.Text = Format((Pf25aTB.Text / Label5.Text) * 100, "#.##")
            Pf25cTB.Text = Format(Fl25 / f25cs, "#.##")
        End If

    End Sub
    ''' <summary>
    ''' Rebinds to the filtered result, which through DataSourceChanged sets RowIndex back to 0, and
    ''' shows the new visible row count. The band statistics are not recomputed here, so they still
    ''' describe the set they were last run on.
    ''' </summary>
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        DataGridView1.DataSource = LoadClass1()
        Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    ''' <summary>
    ''' The DELETE matches on 住院号 alone, so every record with that admission number is removed, not
    ''' only the selected row. The message and the result tell whether the DELETE went through.
    ''' </summary>
    Function Del_Record(ByVal str As String) As Boolean
        ' Deleting the selected record from the database

        Dim deleted As Boolean = DBOperation2.DBOperate("DELETE FROM APACHE评分 WHERE 住院号='" & Replace(str, "'", "''") & "'") IsNot Nothing

        MsgBox(If(deleted, "成功删除", "删除失败"), vbExclamation, "消息框")

        Return deleted
    End Function
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then
            ' Column 1 of the remembered row, trimmed of spaces, is the admission number that
            ' Del_Record matches on.
            Dim str As String = Trim(DataGridView1.Rows.Item(RowIndex).Cells(1).Value)
            Del_Record(str)   ' 删除
            ' Clearing ZyhTB fires TextChanged and with it a filtered search. The full reload on
            ' the following statement replaces that result, so the grid ends up unfiltered even if
            ' XmTB still holds text.
            ZyhTB.Text = ""
            DataGridView1.DataSource = LoadClass()
            RowIndex = 0
            ' 统计 then replaces this count with its own count of rows at 0 or above.
            Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)
            统计()
        End If


    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim I As Integer
        For I = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Selected = True Then
                I = DataGridView1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    ''' <summary>
    ''' A rebound grid holds other rows, so the remembered row goes back to the first one, as after
    ''' a delete.
    ''' </summary>
    Private Sub DataGridView1_DataSourceChanged(sender As Object, e As EventArgs) Handles DataGridView1.DataSourceChanged
        RowIndex = 0
    End Sub

    ''' <summary>
    ''' Both search boxes share this handler, so each keystroke runs a new database query through
    ''' the search button.
    ''' </summary>
    Private Sub XmTB_TextChanged(sender As Object, e As EventArgs) Handles XmTB.TextChanged, ZyhTB.TextChanged
        CxButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter repeats the same search that already runs on each text change.
    ''' </summary>
    Private Sub XmTB_KeyDown(sender As Object, e As KeyEventArgs) Handles XmTB.KeyDown, ZyhTB.KeyDown
        If e.KeyCode = Keys.Enter Then

            CxButton.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The help form is shown modeless, so both forms stay usable.
    ''' </summary>
    Private Sub BzButton_Click(sender As Object, e As EventArgs) Handles BzButton.Click
        APACHE帮助.Show()
    End Sub

    ''' <summary>
    ''' Restores by copying the backup apache.mdb from My Documents over the live file in the
    ''' startup folder's database directory. It first shows the backup's last write time and waits
    ''' for a Yes. Overwrite is True, so the live file is replaced whole and records added since the
    ''' backup are gone.
    ''' </summary>
    Private Sub HfButton_Click(sender As Object, e As EventArgs) Handles HfButton.Click
        Dim Path1 As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\ICU信息化系统数据备份\"
        Dim Path2 As String = Application.StartupPath & "\database\apache.mdb"
        Dim filePath As String = Path1 & "apache.mdb"
        Dim fi1 As FileInfo = New FileInfo(filePath)
        If Not fi1.Exists Then
            MsgBox("没有在 我的文档\ICU信息化系统数据备份\ 中发现可以恢复的数据库！", vbCritical, "提示")
            Exit Sub
        End If

        Dim Rs As MsgBoxResult = MsgBox("数据库备份地址：我的文档\ICU信息化系统数据备份\" & vbCrLf & "数据库备份文件名：apache.mdb" & vbCrLf & "待恢复的数据库备份时间:" & fi1.LastWriteTime & vbCrLf & vbCrLf & "恢复数据库会丢失最近的数据，确定要恢复备份文件吗？", vbQuestion + vbYesNo, "确认")
        If Rs = MsgBoxResult.Yes Then
            FileIO.FileSystem.CopyFile(filePath, Path2, True)
            MsgBox("成功恢复数据库！", vbInformation, "提示")
            ' The grid and the statistics are rebuilt from the restored file.
            DataGridView1.DataSource = LoadClass()
            统计()
        End If

    End Sub

    ''' <summary>
    ''' Copies the live apache.mdb into the backup folder in My Documents, creating the folder first
    ''' if needed. An existing backup is replaced only after a Yes, since the copy overwrites it.
    ''' </summary>
    Private Sub BfButton_Click(sender As Object, e As EventArgs) Handles BfButton.Click
        Dim Path1 As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\ICU信息化系统数据备份\"
        Dim di As DirectoryInfo = New DirectoryInfo(Path1)
        If Not di.Exists Then
            FileIO.FileSystem.CreateDirectory(Path1)
        End If
        Dim Path2 As String = Application.StartupPath & "\database\apache.mdb"
        Dim filePath As String = Path1 & "apache.mdb"
        Dim fi1 As FileInfo = New FileInfo(filePath)
        If fi1.Exists Then
            Dim rs As MsgBoxResult = MsgBox("数据库备份文件已经存在" & vbCrLf & "数据库备份地址：我的文档\ICU信息化系统数据备份\" & vbCrLf & "数据库备份文件名：apache.mdb" & vbCrLf & "备份时间:" & fi1.LastWriteTime & vbCrLf & "是否替换？", MsgBoxStyle.YesNo, "警告")
            If rs = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        FileIO.FileSystem.CopyFile(Path2, filePath, True)
        MsgBox("数据库备份成功")
    End Sub

    ''' <summary>
    ''' Imports records from a second apache.mdb, which must sit at the root of drive C. Without
    ''' that file the method stops with a message.
    ''' </summary>
    Private Sub DrButton_Click(sender As Object, e As EventArgs) Handles DrButton.Click
        Dim Path2 As String = "c:/apache.mdb"
        Dim fi2 As FileInfo = New FileInfo(Path2)
        If Not fi2.Exists Then
            MsgBox("没有发现可以导入的数据库！" & vbCrLf & "请复制其它数据库文件(apahce.mdb)并放在C盘根目录下！", vbCritical, "提示")
            Exit Sub
        End If

        Dim Rs As MsgBoxResult = MsgBox("导入后会以添加的形式加入现有的数据中？" & vbCrLf & "需导入的数据库最后修改时间:" & fi2.LastWriteTime & vbCrLf & "确定要导入到新的数据库中吗？", vbQuestion + vbYesNo, "确认")
        If Rs = MsgBoxResult.Yes Then
            ' Appends every row from the file at C:\ to the live table. The table is then rebuilt
            ' from a DISTINCT copy, so only rows identical in every column collapse. Two records
            ' with the same admission number but any differing field both stay. The live tables
            ' need no qualifier, as the connection is apache.mdb's; the other file is named in brackets.
            Dim imported As Boolean = DBOperation2.DBOperate("insert into apache评分 Select * From [C:\apache.mdb].apache评分") IsNot Nothing

            ' SELECT INTO creates 临时表, holding one copy of each distinct row.
            DBOperation2.DBOperate("Select distinct * into 临时表 from apache评分")

            ' The delete comes only after the distinct copy exists, because from here until the
            ' refill the rows live only in 临时表.
            DBOperation2.DBOperate("delete from apache评分")

            DBOperation2.DBOperate("insert into apache评分 Select * From 临时表")

            ' Dropping the table leaves the schema as it was, so the next import can create 临时表
            ' again.
            DBOperation2.DBOperate("DROP TABLE 临时表")

            ' The grid is reloaded, but the band statistics are not rerun after an import.
            DataGridView1.DataSource = LoadClass()

            ' Success is told only when the rows from C:\ were appended.
            MsgBox(If(imported, "成功导入数据库,已自动删除完全重复的数据记录！", "导入失败"), vbInformation, "提示")
        End If

    End Sub

    ''' <summary>
    ''' Fills the ReoGrid template with the remembered record and opens a print preview. Each
    ''' reading goes in column C with its points beside it in column D. If no row is remembered or
    ''' the grid is empty the fill is skipped, and the preview shows the sheet as it stands.
    ''' </summary>
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        ' Stops before touching the sheet when Windows lists no installed printer.
        If Printing.PrinterSettings.InstalledPrinters.Count <= 0 Then
            MsgBox("当前系统未安装打印，无法使用打印功能", vbExclamation, "提示")
            Exit Sub
        End If
        Dim worksheet As unvell.ReoGrid.Worksheet = grid.CurrentWorksheet
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then
            ' A1 takes YyTB from the APACHE评分 form, not a grid cell.
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("A1"), APACHE评分.YyTB.Text)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("B3"), DataGridView1.Rows.Item(RowIndex).Cells(0).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("E3"), DataGridView1.Rows.Item(RowIndex).Cells(1).Value)
            ' The age from column 2 gets the suffix 岁 before going into G3.
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G3"), DataGridView1.Rows.Item(RowIndex).Cells(2).Value & "岁")
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I3"), DataGridView1.Rows.Item(RowIndex).Cells(3).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C6"), DataGridView1.Rows.Item(RowIndex).Cells(10).Value)
            ' Val reads the leading number of the cell text, so "37.8" gives 37.8. The resulting
            ' string is then compared with numbers by late binding, which converts it to Double.
            ' The empty check looks at the raw cell, so an empty cell prints blank points instead
            ' of scoring the 0 that Val returns for empty text.
            T = Val(DataGridView1.Rows.Item(RowIndex).Cells(10).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(10).Value = "" Then
                T = ""
            ElseIf T >= 36 And T <= 38.4 Then
                T = 0
            ElseIf T >= 34 And T <= 35.9 Or T >= 38.5 And T <= 38.9 Then
                T = 1
            ElseIf T >= 32 And T <= 33.9 Then
                T = 2
            ElseIf T >= 30 And T <= 31.9 Or T >= 39 And T <= 40.9 Then
                T = 3
            Else : T = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D6"), T)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C7"), DataGridView1.Rows.Item(RowIndex).Cells(13).Value)
            MAP = Val(DataGridView1.Rows.Item(RowIndex).Cells(13).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(13).Value = "" Then
                MAP = ""
            ElseIf MAP >= 70 And MAP < 110 Then
                MAP = 0
            ElseIf MAP >= 50 And MAP < 70 Or MAP >= 110 And MAP < 130 Then
                MAP = 2
            ElseIf MAP >= 130 And MAP < 160 Then
                MAP = 3
            Else : MAP = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D7"), MAP)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C8"), DataGridView1.Rows.Item(RowIndex).Cells(14).Value)
            P = Val(DataGridView1.Rows.Item(RowIndex).Cells(14).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(14).Value = "" Then
                P = ""
            ElseIf P >= 70 And P <= 109 Then
                P = 0
            ElseIf P >= 55 And P <= 69 Or P >= 110 And P <= 139 Then
                P = 2
            ElseIf P >= 40 And P <= 54 Or P >= 140 And P <= 179 Then
                P = 3
            Else : P = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D8"), P)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C9"), DataGridView1.Rows.Item(RowIndex).Cells(15).Value)
            R = Val(DataGridView1.Rows.Item(RowIndex).Cells(15).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(15).Value = "" Then
                R = ""
            ElseIf R >= 12 And R <= 24 Then
                R = 0
            ElseIf R >= 25 And R <= 34 Or R >= 10 And R <= 11 Then
                R = 1
            ElseIf R >= 6 And R <= 9 Then
                R = 2
            ElseIf R >= 35 And R <= 49 Then
                R = 3
            Else : R = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D9"), R)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C10"), DataGridView1.Rows.Item(RowIndex).Cells(16).Value)
            PH = Val(DataGridView1.Rows.Item(RowIndex).Cells(16).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(16).Value = "" Then
                PH = ""
            ElseIf PH >= 7.33 And PH < 7.5 Then
                PH = 0
            ElseIf PH >= 7.5 And PH < 7.6 Then
                PH = 1
            ElseIf PH >= 7.25 And PH < 7.33 Then
                PH = 2
            ElseIf PH >= 7.15 And PH < 7.25 Or PH >= 7.6 And PH < 7.7 Then
                PH = 3
            Else : PH = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D10"), PH)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C11"), DataGridView1.Rows.Item(RowIndex).Cells(17).Value)
            HCO3 = Val(DataGridView1.Rows.Item(RowIndex).Cells(17).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(17).Value = "" Then
                HCO3 = ""
            ElseIf HCO3 >= 22 And HCO3 < 32 Then
                HCO3 = 0
            ElseIf HCO3 >= 32 And HCO3 < 41 Then
                HCO3 = 1
            ElseIf HCO3 >= 18 And HCO3 < 22 Then
                HCO3 = 2
            ElseIf HCO3 >= 15 And HCO3 < 18 Or HCO3 >= 41 And HCO3 < 52 Then
                HCO3 = 3
            Else : HCO3 = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D11"), HCO3)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C12"), DataGridView1.Rows.Item(RowIndex).Cells(18).Value)
            PaO2 = Val(DataGridView1.Rows.Item(RowIndex).Cells(18).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(18).Value = "" Then
                PaO2 = ""
            ElseIf PaO2 > 70 Then
                PaO2 = 0
            ElseIf PaO2 >= 61 And PaO2 <= 70 Then
                PaO2 = 1
            ElseIf PaO2 >= 55 And PaO2 < 61 Then
                PaO2 = 3
            Else : PaO2 = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D12"), PaO2)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C13"), DataGridView1.Rows.Item(RowIndex).Cells(19).Value)
            DO2 = Val(DataGridView1.Rows.Item(RowIndex).Cells(19).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(19).Value = "" Then
                DO2 = ""
            ElseIf DO2 < 200 Then
                DO2 = 0
            ElseIf DO2 >= 200 And DO2 < 350 Then
                DO2 = 2
            ElseIf DO2 >= 350 And DO2 < 500 Then
                DO2 = 3
            Else : DO2 = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D13"), DO2)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C14"), DataGridView1.Rows.Item(RowIndex).Cells(20).Value)
            Na = Val(DataGridView1.Rows.Item(RowIndex).Cells(20).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(20).Value = "" Then
                Na = ""
            ElseIf Na >= 130 And Na < 150 Then
                Na = 0
            ElseIf Na >= 150 And Na < 155 Then
                Na = 1
            ElseIf Na >= 155 And Na < 160 Or Na >= 120 And Na < 130 Then
                Na = 2
            ElseIf Na >= 160 And Na < 180 Or Na >= 111 And Na < 120 Then
                Na = 3
            Else : Na = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D14"), Na)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C15"), DataGridView1.Rows.Item(RowIndex).Cells(21).Value)
            K = Val(DataGridView1.Rows.Item(RowIndex).Cells(21).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(21).Value = "" Then
                K = ""
            ElseIf K >= 3.5 And K < 5.5 Then
                K = 0
            ElseIf K >= 3 And K < 3.5 Or K >= 5.5 And K < 6 Then
                K = 1
            ElseIf K >= 2.5 And K < 3 Then
                K = 2
            ElseIf K >= 6 And K < 7 Then
                K = 3
            Else : K = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D15"), K)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C16"), DataGridView1.Rows.Item(RowIndex).Cells(22).Value)
            ' Column 23 decides only what the row-17 cells show. With text there, C17 gets that
            ' text and D17 gets the creatinine points; when it is empty, D17 is blanked. Both
            ' branches compute the points the same way, and D16 receives them afterwards in either
            ' case.
            Cr = Val(DataGridView1.Rows.Item(RowIndex).Cells(22).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(23).Value <> "" Then
                If DataGridView1.Rows.Item(RowIndex).Cells(22).Value = "" Then
                    Cr = ""
                ElseIf Cr >= 53 And Cr < 128 Then
                    Cr = 0
                ElseIf Cr < 53 Or Cr >= 128 And Cr < 172 Then
                    Cr = 2
                ElseIf Cr >= 172 And Cr < 305 Then
                    Cr = 3
                Else : Cr = 4
                End If
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C17"), DataGridView1.Rows.Item(RowIndex).Cells(23).Value)
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D17"), Cr)

            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(23).Value = "" Then
                If DataGridView1.Rows.Item(RowIndex).Cells(22).Value = "" Then
                    Cr = ""
                ElseIf Cr >= 53 And Cr < 128 Then
                    Cr = 0
                ElseIf Cr < 53 Or Cr >= 128 And Cr < 172 Then
                    Cr = 2
                ElseIf Cr >= 172 And Cr < 305 Then
                    Cr = 3
                Else : Cr = 4
                End If
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C17"), DataGridView1.Rows.Item(RowIndex).Cells(23).Value)
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D17"), "")

            End If

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D16"), Cr)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C18"), DataGridView1.Rows.Item(RowIndex).Cells(24).Value)
            WBC = Val(DataGridView1.Rows.Item(RowIndex).Cells(24).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(24).Value = "" Then
                WBC = ""
            ElseIf WBC >= 3 And WBC < 15 Then
                WBC = 0
            ElseIf WBC >= 15 And WBC < 20 Then
                WBC = 1
            ElseIf WBC >= 20 And WBC < 40 Or WBC >= 1 And WBC < 3 Then
                WBC = 2
            Else : WBC = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D18"), WBC)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C19"), DataGridView1.Rows.Item(RowIndex).Cells(25).Value)
            HCT = Val(DataGridView1.Rows.Item(RowIndex).Cells(25).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(25).Value = "" Then
                HCT = ""
            ElseIf HCT >= 30 And HCT < 46 Then
                HCT = 0
            ElseIf HCT >= 46 And HCT < 50 Then
                HCT = 1
            ElseIf HCT >= 20 And HCT < 30 Or HCT >= 50 And HCT < 60 Then
                HCT = 2
            Else : HCT = 4
            End If
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D19"), HCT)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C20"), DataGridView1.Rows.Item(RowIndex).Cells(26).Value)
            ' The eye response is matched by its exact stored text, and the four phrases give 1 to
            ' 4 in the order listed. Any other text, empty included, leaves the points blank.
            GCSE = Val(DataGridView1.Rows.Item(RowIndex).Cells(26).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(26).Value = "不能睁眼" Then
                GCSE = 1
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(26).Value = "刺痛睁眼" Then
                GCSE = 2
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(26).Value = "呼之睁眼" Then
                GCSE = 3
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(26).Value = "自行睁眼" Then
                GCSE = 4
            Else : GCSE = ""
            End If

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D20"), GCSE)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C21"), DataGridView1.Rows.Item(RowIndex).Cells(27).Value)
            ' The verbal response text maps to 1 through 5 in the same way.
            GCSV = Val(DataGridView1.Rows.Item(RowIndex).Cells(27).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(27).Value = "不能发音" Then
                GCSV = 1
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(27).Value = "有音无语" Then
                GCSV = 2
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(27).Value = "答非所问" Then
                GCSV = 3
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(27).Value = "回答不切题" Then
                GCSV = 4
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(27).Value = "回答切题" Then
                GCSV = 5
            Else : GCSV = ""
            End If

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D21"), GCSV)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C22"), DataGridView1.Rows.Item(RowIndex).Cells(28).Value)
            ' The motor response text maps to 1 through 6; unmatched text prints blank.
            GCSM = Val(DataGridView1.Rows.Item(RowIndex).Cells(28).Value).ToString
            If DataGridView1.Rows.Item(RowIndex).Cells(28).Value = "刺痛无反应" Then
                GCSM = 1
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(28).Value = "刺痛过伸" Then
                GCSM = 2
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(28).Value = "刺痛屈曲" Then
                GCSM = 3
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(28).Value = "刺痛回缩" Then
                GCSM = 4
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(28).Value = "定位准确" Then
                GCSM = 5
            ElseIf DataGridView1.Rows.Item(RowIndex).Cells(28).Value = "遵令动作" Then
                GCSM = 6
            Else : GCSM = ""
            End If

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D22"), GCSM)

            ' F6 repeats the age from column 2 without the 岁 suffix. G6 takes column 5, which is
            ' also written to E25.
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F6"), DataGridView1.Rows.Item(RowIndex).Cells(2).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G6"), DataGridView1.Rows.Item(RowIndex).Cells(5).Value)

            ' Columns 29–35 hold "是" for yes, and a label is written only in that case. The sheet
            ' is shared by every print, so the labels of the patient printed last are cleared first.
            For Each label As String In {"F10", "F11", "F12", "F13", "F14", "F16", "F17"}
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition(label), "")
            Next
            If DataGridView1.Rows.Item(RowIndex).Cells(29).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F10"), "严重心血管系统疾病")
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(30).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F11"), "严重呼吸系统疾病")
            End If

            If DataGridView1.Rows.Item(RowIndex).Cells(31).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F12"), "严重肝脏疾病")
            End If

            If DataGridView1.Rows.Item(RowIndex).Cells(32).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F13"), "严重肾脏疾病")
            End If

            If DataGridView1.Rows.Item(RowIndex).Cells(33).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F14"), "严重免疫功能障碍")
            End If

            If DataGridView1.Rows.Item(RowIndex).Cells(34).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F16"), "择期手术后")
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(35).Value = "是" Then
                worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F17"), "未行手术或择期手术后")
            End If

            ' Column 7 appears twice on the sheet, in H10 and again in C26.
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("H10"), DataGridView1.Rows.Item(RowIndex).Cells(7).Value)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F20"), DataGridView1.Rows.Item(RowIndex).Cells(36).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("F21"), DataGridView1.Rows.Item(RowIndex).Cells(37).Value)

            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C25"), DataGridView1.Rows.Item(RowIndex).Cells(6).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("E25"), DataGridView1.Rows.Item(RowIndex).Cells(5).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C26"), DataGridView1.Rows.Item(RowIndex).Cells(7).Value)
            ' G25 and G26 take columns 8 and 9, the same pair that 统计 groups into bands and
            ' averages.
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G25"), DataGridView1.Rows.Item(RowIndex).Cells(8).Value)
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G26"), DataGridView1.Rows.Item(RowIndex).Cells(9).Value)
            ' G28 takes column 4, the value the edit form loads into its date picker.
            worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G28"), DataGridView1.Rows.Item(RowIndex).Cells(4).Value)

        End If

        Dim ps As PrintSession = worksheet.CreatePrintSession()
        Dim form As PrintPreviewDialog = New PrintPreviewDialog()

        ' RangePosition(0, 0, 29, 29) starts at A1 and spans 29 rows and 29 columns, which is A1
        ' through AC29.
        worksheet.PrintableRange = New unvell.ReoGrid.RangePosition(0, 0, 29, 29)

        form.Document = ps.PrintDocument
        form.SetBounds(0, 0, 1024, 1080)
        ' Zoom 1 shows the page at full size, and ShowDialog makes the preview modal to this form.
        form.PrintPreviewControl.Zoom = 1
        form.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Opens the APACHE评分 form in update mode for the remembered record. Every field is cleared
    ''' first and the save button is relabelled 更新, then the fields are refilled from the row. This
    ''' form closes afterwards in every case, even when no row was loaded.
    ''' </summary>
    Private Sub XgButton_Click(sender As Object, e As EventArgs) Handles XgButton.Click
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then

            APACHE评分.Show()
            APACHE评分.XmTB.Text = ""
            APACHE评分.ZyhTB.Text = ""
            APACHE评分.NlTB.Text = ""
            APACHE评分.ChTB.Text = ""
            APACHE评分.DateTimePicker1.Value = Now()
            APACHE评分.NlfTB.Text = ""
            APACHE评分.ApsTB.Text = ""
            APACHE评分.ChsTB.Text = ""
            APACHE评分.TextBox1.Text = ""
            APACHE评分.TextBox2.Text = ""
            APACHE评分.TextBox3.Text = ""
            APACHE评分.TextBox4.Text = ""
            APACHE评分.TextBox5.Text = ""
            APACHE评分.TTB.Text = ""
            APACHE评分.SbpTB.Text = ""
            APACHE评分.DbpTB.Text = ""
            APACHE评分.MapTB.Text = ""
            APACHE评分.PTB.Text = ""
            APACHE评分.RTB.Text = ""
            APACHE评分.PhTB.Text = ""
            APACHE评分.Hco3TB.Text = ""
            APACHE评分.Pao2TB.Text = ""
            APACHE评分.Do2TB.Text = ""
            APACHE评分.NaTB.Text = ""
            APACHE评分.KTB.Text = ""
            APACHE评分.CrTB.Text = ""
            ' ArfCB, Ss1CB and Ss2CB are disabled here, and only their checked state is restored
            ' below. MapTB is cleared and is not refilled from column 13.
            APACHE评分.ArfCB.Enabled = False
            APACHE评分.ArfCB.Checked = False
            APACHE评分.WbcTB.Text = ""
            APACHE评分.HCTTB.Text = ""
            APACHE评分.GCS1ComboBox.SelectedItem = ""
            APACHE评分.GCS2ComboBox.SelectedItem = ""
            APACHE评分.GCS3ComboBox.SelectedItem = ""
            APACHE评分.Mxb1CB.Checked = False
            APACHE评分.Mxb2CB.Checked = False
            APACHE评分.Mxb3CB.Checked = False
            APACHE评分.Mxb4CB.Checked = False
            APACHE评分.Mxb5CB.Checked = False
            APACHE评分.Ss1CB.Checked = False
            APACHE评分.Ss1CB.Enabled = False
            APACHE评分.Ss2CB.Checked = False
            APACHE评分.Ss2CB.Enabled = False
            APACHE评分.BcButton.Text = "更新"
            APACHE评分.XmTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(0).Value
            APACHE评分.ZyhTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(1).Value
            APACHE评分.NlTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(2).Value
            APACHE评分.ChTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(3).Value
            APACHE评分.DateTimePicker1.Value = DataGridView1.Rows.Item(RowIndex).Cells(4).Value
            APACHE评分.TTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(10).Value
            APACHE评分.SbpTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(11).Value
            APACHE评分.DbpTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(12).Value
            APACHE评分.PTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(14).Value
            APACHE评分.RTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(15).Value
            APACHE评分.PhTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(16).Value
            APACHE评分.Hco3TB.Text = DataGridView1.Rows.Item(RowIndex).Cells(17).Value
            APACHE评分.Pao2TB.Text = DataGridView1.Rows.Item(RowIndex).Cells(18).Value
            APACHE评分.Do2TB.Text = DataGridView1.Rows.Item(RowIndex).Cells(19).Value
            APACHE评分.NaTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(20).Value
            APACHE评分.KTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(21).Value
            APACHE评分.CrTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(22).Value
            ' The flags in columns 23 and 29–35 count only when they equal 是. Any other value
            ' leaves the box unchecked, as the clearing above set it.
            If DataGridView1.Rows.Item(RowIndex).Cells(23).Value = "是" Then
                APACHE评分.ArfCB.Checked = True
            End If

            APACHE评分.WbcTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(24).Value
            APACHE评分.HCTTB.Text = DataGridView1.Rows.Item(RowIndex).Cells(25).Value

            APACHE评分.GCS1ComboBox.SelectedItem = DataGridView1.Rows.Item(RowIndex).Cells(26).Value
            APACHE评分.GCS2ComboBox.SelectedItem = DataGridView1.Rows.Item(RowIndex).Cells(27).Value
            APACHE评分.GCS3ComboBox.SelectedItem = DataGridView1.Rows.Item(RowIndex).Cells(28).Value

            If DataGridView1.Rows.Item(RowIndex).Cells(29).Value = "是" Then
                APACHE评分.Mxb1CB.Checked = True
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(30).Value = "是" Then
                APACHE评分.Mxb2CB.Checked = True
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(31).Value = "是" Then
                APACHE评分.Mxb3CB.Checked = True
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(32).Value = "是" Then
                APACHE评分.Mxb4CB.Checked = True
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(33).Value = "是" Then
                APACHE评分.Mxb5CB.Checked = True
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(34).Value = "是" Then
                APACHE评分.Ss1CB.Checked = True
            End If
            If DataGridView1.Rows.Item(RowIndex).Cells(35).Value = "是" Then
                APACHE评分.Ss2CB.Checked = True
            End If

            ' TextBox3 and TextBox4 are made visible before they receive columns 36 and 37, the
            ' values the print puts in F20 and F21.
            APACHE评分.TextBox3.Visible = True
            APACHE评分.TextBox3.Text = DataGridView1.Rows.Item(RowIndex).Cells(36).Value
            APACHE评分.TextBox4.Visible = True
            APACHE评分.TextBox4.Text = DataGridView1.Rows.Item(RowIndex).Cells(37).Value


        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Exports every grid row, not only the remembered one, to a new Excel workbook through
    ''' late-bound COM, and leaves Excel open for the user.
    ''' </summary>
    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click

        ' On Error Resume Next stays in force for the whole method. After the probe, any failing
        ' statement is skipped and the next one runs.
        On Error Resume Next
        ' This only probes whether Excel can be created, and quits the probe. The instance actually
        ' used is the one created below.
        CreateObject("Excel.Application").Quit()
        ' A failed CreateObject sets Err, which is how a machine without Excel is detected.
        If Err.Number <> 0 Then
            Err.Clear()
            MsgBox("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！", vbInformation, "提示")
            Exit Sub
        End If

        If DataGridView1.Rows.Count <= 0 Then
            System.Windows.Forms.MessageBox.Show("没有可以导出的数据", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim oApp As Object
        oApp = CreateObject("Excel.Application")
        Dim oBook As Object
        oBook = oApp.workbooks.add

        Dim oSheet As Object
        oSheet = oBook.worksheets(1)
        Dim i As Integer, j As Integer
        ' Row 1 gets the column headers. Excel cells are 1-based while grid columns are 0-based,
        ' hence i - 1.
        For i = 1 To DataGridView1.Columns.Count
            oSheet.cells(1, i) = DataGridView1.Columns(i - 1).HeaderCell.Value

        Next i
        ' 写入数值
        Dim myArr As Object(,)
        ' Visual Basic array bounds are last indices, so these bounds make the array exactly rows
        ' by columns.
        myArr = New Object(DataGridView1.Rows.Count - 1, DataGridView1.Columns.Count - 1) {}

        For i = 1 To DataGridView1.Rows.Count
            For j = 1 To DataGridView1.Columns.Count
                ' A Guid value goes in as its text form; every other value goes in unchanged.
                If DataGridView1(j - 1, i - 1).Value.GetType().ToString() <> "System.Guid" Then
                    myArr(i - 1, j - 1) = DataGridView1(j - 1, i - 1).Value
                Else
                    myArr(i - 1, j - 1) = DataGridView1(j - 1, i - 1).Value.ToString()
                End If

            Next j
        Next i
        ' The whole array is written in a single assignment to a range starting at A2 and sized
        ' rows by columns, one COM call instead of one per cell. For example, 40 rows of 38
        ' columns fill A2:AL41.
        oSheet.range("A2").Resize(DataGridView1.Rows.Count, DataGridView1.Columns.Count).Value = myArr

        oSheet.Cells.EntireColumn.AutoFit()
        ' The sheet is named after the date in the APACHE评分 form's picker, written as eight
        ' digits: year, then month, then day. No row in the grid affects the name.
        oSheet.Name = APACHE评分.DateTimePicker1.Value.ToString("yyyyMMdd")

        ' Making Excel visible hands the workbook to the user; clearing the references below does
        ' not close it.
        oApp.visible = True

        oSheet = Nothing
        oBook = Nothing
        oApp = Nothing

    End Sub
End Class
