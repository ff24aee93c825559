''' <summary>
''' A department picker: it fills DataGridView1 from 出科科室列表, narrows it as TextBox2 changes, and
''' hands the chosen 出科科室 name to Target. Label5 holds the current choice. DataGridView1Click sets
''' it on load, cell click, typing, Enter and double-click. Closing the form by any path copies
''' Label5 into Target, or clears Target when the label reads "无数据". Target and both loaders are
''' Overridable, so a derived form can reuse this flow for another box or table.
''' </summary>
Public Class 出科科室

    ''' <summary>
    ''' The box of 数据录入 that the chosen department goes to; 入科科室 picks for ComboBox3.
    ''' </summary>
    Protected Overridable ReadOnly Property Target As ComboBox
        Get
            Return 数据录入.ComboBox4
        End Get
    End Property

    Protected Overridable Function LoadClass() As DataTable
        '读取科室表到datagridview1中
        DataGridView1.ReadOnly = True
        ' Column order matters: the Load handler sizes columns 0 and 1, and DataGridView1Click
        ' reads the name from Cells(0).
        Return DBOperate("SELECT 出科科室,拼音简码 FROM 出科科室列表")
    End Function

    Protected Overridable Function LoadClass1() As DataTable
        '查询功能
        Dim Keyword As String = TextBox2.Text.Replace("'", "''")
        ' The keyword can match anywhere in either column. Doubling quotes keeps input such as
        ' O'Neil inside the literal. An empty box gives '%%', which matches every row.
        Return DBOperate("select 出科科室,拼音简码 from 出科科室列表 where 出科科室 like '%" & Keyword & "%'or 拼音简码 like '%" & Keyword & "%'")
    End Function

    Sub DataGridView1Click()
        Dim I As Integer

        '设置标签显示选中的完整值
        For I = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Selected = True Then '是否被选择
                ' If rows exist but none is selected, Label5 keeps its earlier value.
                Label5.Text = DataGridView1.Rows(I).Cells(0).Value '赋值
                I = DataGridView1.Rows.Count + 1
            End If
        Next

        If DataGridView1.RowCount = 0 Then
            ' 出科科室_Closed compares against this exact text; change both together.
            Label5.Text = "无数据" '没有值写入标签
        End If
    End Sub

    Private Sub 出科科室_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '窗体载入
        DataGridView1.DataSource = LoadClass() '显示数据库内容
        DataGridView1.Columns(0).Width = 200 '列表长度
        DataGridView1.Columns(1).Width = 90
        DataGridView1Click() '显示数据库中的第一条
    End Sub

    Private Sub 出科科室_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        '当用户点X退出的时候
        If Label5.Text = "无数据" Then
            '如果没有值，则弹出消息框，提示科室不存在
            MsgBox("没有找到你需要的科室，可以在<科室名称维护>中添加", vbExclamation, "消息框")
            Target.Text = ""
        Else
            '如果有值，则分配给Target
            Target.Text = Label5.Text
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DataGridView1.DataSource = LoadClass1()

        ' On a hit, Label5 is not re-read here; it holds whatever the last DataGridView1Click set.
        If DataGridView1.RowCount = 0 Then
            MsgBox("没有找到你需要的科室，可以在<科室名称维护>中添加", vbExclamation, "消息框")
        Else
            数据录入.Show()
            Target.Text = Label5.Text '把标签Label5的值分配给Target
            ' Closing also runs 出科科室_Closed, which writes Label5 to Target again.
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        DataGridView1Click() '在datagridview1上点击选择检索出的科室
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        DataGridView1.DataSource = LoadClass1()
        DataGridView1Click()
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        '在textbox2里回车也能实现查询功能
        If e.KeyCode = Keys.Enter Then
            Button2.PerformClick()
            DataGridView1Click()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        出科科室列表.Show()
    End Sub

    Private Sub DataGridView1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        ' A double-click reruns the search on TextBox2 and, when rows remain, closes the form with
        ' Label5's value.
        If DataGridView1.RowCount > 0 Then
            Button2.PerformClick()
            DataGridView1Click()
        End If
    End Sub
End Class
