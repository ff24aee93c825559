' Form logic for querying the 基本信息 table, filtering the grid jbxxDGV and tallying patients per
' department. Each filter handler picks a DataTable source (Where1, jbxxKJCX or the query behind
' cxButton), binds it to jbxxDGV, writes the visible row count to TextBox5 and then calls 统计.
' Where1 combines the 医疗组 text filter (CheckBox1) with the date range (CheckBox3). 科室统计 counts
' matching jbxxDGV rows into column 2 of three department grids and splits the entry total into
' emergency, 预约 and ordinary figures. Rebinding resets RowIndex, which jbxxDGV_CellClick sets.
Partial Public Class 查询
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nested scans cost departments × patients comparisons per grid. Column 10 of jbxxDGV is
    ''' matched for entries and 预约, column 11 for discharges, always against column 0 of the
    ''' department grid.
    ''' </summary>
    Private Sub 科室统计()
        Dim r2 As Integer = 0
        Dim jh2 As Integer = 0
        Dim rysum As Integer = 0
        Dim rcy As Integer = 0
        Dim jz As Integer = 0
        Dim cysum As Integer = 0
        Dim ywy As Integer = 0
        Dim ywysum As Integer = 0
        '入住人数  病房人数=护理单元人数

        For r2 = 0 To ryksDGV.Rows.Count - 1
            rysum = 0
            For jh2 = 0 To jbxxDGV.Rows.Count - 1
                If jbxxDGV.Rows(jh2).Cells(10).Value.ToString = ryksDGV.Rows(r2).Cells(0).Value.ToString Then
                    rysum = rysum + 1
                End If
            Next jh2
            ryksDGV.Rows(r2).Cells(2).Value = rysum

            ' Reads the stored count back as an Object and adds it through late-bound conversion,
            ' so rcy ends up as the total across all entry departments.
            rcy = rcy + ryksDGV.Rows(r2).Cells(2).Value
            ' Only the row named exactly 急诊科 sets jz; without such a row, jz stays 0.
            If ryksDGV.Rows(r2).Cells(0).Value.ToString = "急诊科" Then
                jz = ryksDGV.Rows(r2).Cells(2).Value
            End If
        Next r2
        RcyJzTB.Text = jz
        '出院人数
        For r2 = 0 To cyksDGV.Rows.Count - 1
            cysum = 0
            For jh2 = 0 To jbxxDGV.Rows.Count - 1
                If jbxxDGV.Rows(jh2).Cells(11).Value.ToString = cyksDGV.Rows(r2).Cells(0).Value.ToString Then
                    cysum = cysum + 1
                End If
            Next jh2
            cyksDGV.Rows(r2).Cells(2).Value = cysum
        Next r2

        '预约住院通过该科
        For r2 = 0 To YwyljgDGV.Rows.Count - 1
            ywy = 0
            For jh2 = 0 To jbxxDGV.Rows.Count - 1
                If jbxxDGV.Rows(jh2).Cells(10).Value.ToString = YwyljgDGV.Rows(r2).Cells(0).Value.ToString Then
                    ywy = ywy + 1
                End If
            Next jh2
            YwyljgDGV.Rows(r2).Cells(2).Value = ywy
            ywysum = ywysum + YwyljgDGV.Rows(r2).Cells(2).Value

        Next r2
        RcyYwTB.Text = ywysum
        ' Ordinary entries are what remains. For example, rcy 30, jz 5 and ywysum 8 give 17.
        RcyPtTB.Text = rcy - jz - ywysum
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        统计()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        统计()
    End Sub

    Function Where1() As System.Data.DataTable
        Dim sql As String
        ' The three If blocks cover every case in which at least one box is checked; both callers
        ' only call this function in that case.
        If CheckBox1.Checked = True And CheckBox3.Checked = False Then
            ' Single quotes in the combo text are doubled so they stay inside the SQL literal, and
            ' the surrounding % signs make it a substring match.
            sql = "select * from 基本信息 where 医疗组 like '%" & Replace(ComboBox1.Text, "'", "''") & "%' order by 入科日期 desc"
        End If
        If CheckBox3.Checked = True And CheckBox1.Checked = False Then
            sql = "select * from 基本信息  Where 入科日期 between  '" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "' and '" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "' order by 入科日期 desc"
        End If
        If CheckBox1.Checked = True And CheckBox3.Checked = True Then
            sql = "Select * from 基本信息 Where 入科日期 between  '" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "' and '" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "'" & " And 医疗组 like '%" & Replace(ComboBox1.Text, "'", "''") & "%' order by 入科日期 desc"
        End If
        Return DBOperate(sql)
    End Function
    ''' <summary>
    ''' Also handles ComboBox1's selection change, so picking another 医疗组 re-runs the filter
    ''' immediately.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, CheckBox1.CheckedChanged
        ' Where1 keeps whichever of the two filters is still checked.
        If CheckBox1.Checked Or CheckBox3.Checked Then
            jbxxDGV.DataSource = Where1()
        Else
            jbxxDGV.DataSource = jbxx()
        End If
        TextBox5.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()
    End Sub
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged, DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        ' The range is corrected before the query is built. When rqxj moves DateTimePicker2, that
        ' raises ValueChanged and re-enters this handler, so the query can run twice.
        rqxj()
        If CheckBox1.Checked Or CheckBox3.Checked Then
            jbxxDGV.DataSource = Where1()
        Else
            jbxxDGV.DataSource = jbxx()
        End If
        TextBox5.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()
    End Sub
    Private Sub rqxj()
        Dim Ds As TimeSpan '声明一个时间跨度
        Dim St1, Et1 As DateTime
        St1 = DateTimePicker1.Value
        Et1 = DateTimePicker2.Value

        Ds = Et1.Subtract(St1)
        ' Days truncates toward zero, so an end date only hours before the start gives 0 and
        ' passes without the warning.
        If Ds.Days < 0 Then
            MsgBox("结束日期不能小于开始日期", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
            DateTimePicker2.Value = DateTimePicker1.Value
        End If
    End Sub
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then  ''过滤感染患者
            ' When checked, the label copies Label24's text; unchecking restores the fixed
            ' caption.
            Label74.Text = Label24.Text
        Else
            Label74.Text = "感染患者"
        End If
        统计()
    End Sub

    Function jbxxKJCX() As System.Data.DataTable
        Dim sql As String
        ' Year and month are compared as quoted text against the integer results of year() and
        ' Month(), with any quotes in the boxes doubled.
        sql = "select * from 基本信息 " + "where year(入科日期)= '" & Replace(Year.Text, "'", "''") & "' and " + "Month(入科日期) = '" & Replace(Month.Text, "'", "''") & "' order by 入科日期 desc "
        Return DBOperate(sql)
    End Function


    Private Sub kjcxButton_Click(sender As Object, e As EventArgs) Handles kjcxButton.Click
        jbxxDGV.DataSource = jbxxKJCX()
        TextBox5.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            ' Enabling comes first because PerformClick does nothing on a disabled button.
            kjcxButton.Enabled = True
            kjcxButton.PerformClick()
        Else
            kjcxButton.Enabled = False
            ' Unchecking falls back to the query behind cxButton.
            cxButton.PerformClick()

        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cxButton.PerformClick()
        End If
    End Sub
    Private Sub jbxxDGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles jbxxDGV.CellClick
        Dim i As Integer
        For i = 0 To jbxxDGV.Rows.Count - 1
            If jbxxDGV.Rows(i).Selected() Then
                ' Pushing i past the end stops the loop at the first selected row. RowIndex always
                ' takes the clicked row's index, not the index of the selected row found.
                i = jbxxDGV.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next i
    End Sub

    ''' <summary>
    ''' A rebound grid holds other rows, so the remembered row goes back to the first one, as after
    ''' a delete.
    ''' </summary>
    Private Sub jbxxDGV_DataSourceChanged(sender As Object, e As EventArgs) Handles jbxxDGV.DataSourceChanged
        RowIndex = 0
    End Sub

    Private Sub jbxxDGV_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles jbxxDGV.RowPrePaint
        ' Guards against an index outside the current rows.
        If (e.RowIndex < jbxxDGV.Rows.Count) Then
            Dim row As DataGridViewRow = jbxxDGV.Rows(e.RowIndex)
            Try
                ' Rows whose 出科科室 is empty are shown pink. Any exception raised while reading the
                ' cell is caught and ignored, so painting continues.
                If (row.Cells("出科科室").Value.ToString() = "") Then

                    row.DefaultCellStyle.BackColor = Color.LightPink
                    row.DefaultCellStyle.SelectionBackColor = Color.Red

                End If
            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub cxButton_Click(sender As Object, e As EventArgs) Handles cxButton.Click

        jbxxDGV.DataSource = jbxxCX()
        TextBox5.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()
    End Sub
End Class
