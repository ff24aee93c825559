' Loads patient basic-information rows and three department and institution lists into read-only
' grids, binds two combo boxes, and computes averages from the patient grid. The grid loaders each
' mark their grid read-only and return a DBOperate result, while jbxxCX builds a filtered patient
' query from the name box, two checkboxes, the date pickers and the medical-group combo. 统计 runs
' pj, sum and 科室统计 in that order. pj divides column totals by the row count that the load handler
' writes into TextBox5, so that box must be filled before averages are taken.
Partial Public Class 查询
    Inherits System.Windows.Forms.Form

    Private Sub 查询_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title joins a fixed prefix, the designer title and the current text of Form1.YyTB.
        Me.Text = "ICU信息化系统 — " & Me.Text & "  ~  " & Form1.YyTB.Text
        ''基本信息
        jbxxDGV.DataSource = jbxx()
        jbxxDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        jbxxDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ''入科
        ryksDGV.DataSource = ryksCX()
        ryksDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        ryksDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ''出科
        cyksDGV.DataSource = cyksCX()
        cyksDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        cyksDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ''院外医疗机构
        YwyljgDGV.DataSource = YwyljgCX()
        YwyljgDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        YwyljgDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        ' The visible-row count is converted implicitly to text, and pj later divides every column
        ' total by this value.
        TextBox5.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        Year.Text = Today.Year.ToString
        Month.Text = Today.Month.ToString
        ' With no text in Form1.YyTB, the search, edit and import/export controls are disabled and
        ' both combo boxes stay unbound.
        If Form1.YyTB.Text = "" Then
            Label78.Visible = True
            cxButton.Enabled = False
            xgButton.Enabled = False
            scButton.Enabled = False
            sxButton.Enabled = False
            BfButton.Enabled = False
            HfButton.Enabled = False
            DrButton.Enabled = False
            dcButton.Enabled = False
            TextBox2.Enabled = False
            CheckBox3.Enabled = False
            DateTimePicker1.Enabled = False
            DateTimePicker2.Enabled = False
            CheckBox1.Enabled = False
            CheckBox5.Enabled = False
        Else
            ' DisplayMember names the table column whose value each combo item shows.
            ComboBox5.DataSource = DVT()
            ComboBox5.DisplayMember = "DVT预防措施"
            ComboBox1.DataSource = yiliaozu()
            ComboBox1.DisplayMember = "医疗组"
        End If
    End Sub


    ''基本信息查询

    Public Function jbxx() As DataTable
        jbxxDGV.ReadOnly = True
        ' Newest admissions come first.
        Return DBOperate("Select * FROM 基本信息 order by 入科日期 desc")
    End Function
    Public Function jbxxCX() As DataTable
        Dim ss As String
        ' Doubling single quotes keeps the value inside the SQL literal, so O'Neil becomes
        ' O''Neil.
        Dim xm As String = TextBox2.Text.Replace("'", "''")
        Dim ylz As String = ComboBox1.Text.Replace("'", "''")
        ' The four branches cover each combination of CheckBox3, the date range, and CheckBox1,
        ' the medical group. The name filter is always applied, and an empty name gives '%%',
        ' which matches any non-null name.
        If CheckBox3.Checked = False And CheckBox1.Checked = False Then
            ss = "Select * from 基本信息 where 姓名 Like '%" & xm & "%' order by 入科日期 desc "
        End If
        If CheckBox3.Checked = True And CheckBox1.Checked = False Then
            ' Both dates are cut to yyyy-MM-dd, dropping the pickers' times, and BETWEEN includes
            ' both ends.
            ss = "select * from 基本信息 where 入科日期 between  '" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "' and '" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "' And 姓名 like '%" & xm & "%' order by 入科日期 desc"
        End If
        If CheckBox3.Checked = False And CheckBox1.Checked = True Then
            ss = "select * from 基本信息 where 医疗组 like '%" & ylz & "%' And 姓名 like '%" & xm & "%' order by 入科日期 desc"
        End If
        If CheckBox3.Checked = True And CheckBox1.Checked = True Then
            ss = "select * from 基本信息 where 入科日期 between  '" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "' and '" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "' And 医疗组 like '%" & ylz & "%' And 姓名 like '%" & xm & "%' order by 入科日期 desc"
        End If

        Return DBOperate(ss)
    End Function

    Public Function yiliaozu() As DataTable
        Return DBOperate("SELECT *  FROM 医疗组")
    End Function
    Public Function DVT() As DataTable
        Return DBOperate("SELECT *  FROM DVT")
    End Function

    Public Function ryksCX() As DataTable
        ryksDGV.ReadOnly = True
        ' Each lookup list is ordered by 拼音简码 ascending.
        Return DBOperate("select * from 入科科室列表 order by 拼音简码 ASC")
    End Function
    Public Function cyksCX() As DataTable
        cyksDGV.ReadOnly = True
        Return DBOperate("select * from 出科科室列表 order by 拼音简码 ASC")
    End Function
    Public Function YwyljgCX() As DataTable
        YwyljgDGV.ReadOnly = True
        Return DBOperate("select * from 院外医疗机构列表 order by 拼音简码 ASC")
    End Function

    Private Sub 统计()
        ' pj needs TextBox5 to hold a nonzero row count whenever any total is nonzero.
        pj() '平均住院天数
        sum()
        科室统计()
    End Sub
    Private Sub pj()
        Dim agetotal As Double = 0
        Dim apachetotal As Double = 0
        Dim rtotal As Double = 0
        Dim audtotal As Double = 0
        Dim staytotal As Double = 0
        ''循环判断datagridview行数
        Dim i As Integer = 0
        ' The loop walks the grid's Rows collection by index, from 0 to Count - 1.
        Do While i <= jbxxDGV.Rows.Count - 1
            ' Cells are read by position (4, 12, 13, 25, 9), so these averages depend on the
            ' column order of 基本信息 returned by "Select *". An empty field, a database null
            ' included, counts as 0.
            agetotal = agetotal + Val(jbxxDGV.Rows(i).Cells(4).Value.ToString)
            apachetotal = apachetotal + Val(jbxxDGV.Rows(i).Cells(12).Value.ToString)
            rtotal = rtotal + Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            audtotal = audtotal + Val(jbxxDGV.Rows(i).Cells(25).Value.ToString)

            staytotal = staytotal + Val(jbxxDGV.Rows(i).Cells(9).Value.ToString)
            i = i + 1
        Loop
        ' A zero total prints 0 directly. Format with "#.##" would otherwise render zero as an
        ' empty string. It also skips the division when the grid has no rows.
        If agetotal = 0 Then
            TextBox1.Text = 0
        Else
            ' "#.##" keeps up to two decimals and drops trailing zeros. Ages totalling 131 over 2
            ' rows give 65.5, shown as "65.5", and 130 over 2 rows give "65".
            TextBox1.Text = Format(agetotal / CDbl(TextBox5.Text), "#.##")
        End If
        If apachetotal = 0 Then
            TextBox6.Text = 0
        Else
            TextBox6.Text = Format(apachetotal / CDbl(TextBox5.Text), "#.##")
        End If
        If rtotal = 0 Then
            TextBox7.Text = 0
        Else
            TextBox7.Text = Format(rtotal / CDbl(TextBox5.Text), "#.##")
        End If
        If audtotal = 0 Then
            TextBox13.Text = 0
        Else
            TextBox13.Text = Format(audtotal / CDbl(TextBox5.Text), "#.##")
        End If
        If staytotal = 0 Then
            TextBox37.Text = 0
        Else
            TextBox37.Text = Format(staytotal / CDbl(TextBox5.Text), "#.##")
        End If

    End Sub
End Class
