' Entry form for one ICU patient record. On load it fills four lookup combo boxes from database
' tables through DBOperate and sets both date pickers to today. Changing the exit date runs rqxj,
' which works out the stay in days into TextBox80 and, from the amount in TextBox7, a daily figure
' into TextBox9. Key handlers keep the department boxes to list choices and open filter or scoring
' pages on Space. CheckBox1 opens the medication page, and unticking it clears every medication
' field.
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    '数据区·begin
    Public Function yiliaozu() As DataTable  '医疗组
        ' Returns every column. Load shows only the 医疗组 column, so that column name must exist in
        ' the table.
        Return DBOperate("SELECT *  FROM 医疗组")
    End Function
    Public Function ruyuankeshi() As DataTable  '入院科室
        ' The selected column name must match the DisplayMember set on ComboBox3 in Load, or the
        ' list will not show the department names.
        Return DBOperate("SELECT 入科科室  FROM 入科科室列表")
    End Function
    Public Function chuyuankeshi() As DataTable  '出院科室
        Return DBOperate("SELECT 出科科室  FROM 出科科室列表")
    End Function
    Public Function DVT() As DataTable  'DVT预防措施
        Return DBOperate("SELECT *  FROM DVT")
    End Function
    '数据区·end

    '事件区·begin
    Private Sub 数据录入_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the text box of the Form1 default instance, so that form's value has to be set
        ' before this form loads.
        Text = "ICU信息化系统 — " & Text & "  —  " & Form1.YyTB.Text  '主题
        ' Needs at least one item in ComboBox1, otherwise setting index 0 throws.
        ComboBox1.SelectedIndex = 0  '性别
        ComboBox2.DataSource = yiliaozu()  '医疗组
        ComboBox2.DisplayMember = "医疗组"
        ' Setting Text after binding shows the default entry instead of whatever the first row of
        ' the table would display.
        ComboBox2.Text = "未分组"
        ComboBox3.DataSource = ruyuankeshi()  '入院科室
        ComboBox3.DisplayMember = "入科科室"
        ComboBox3.Text = ""
        ComboBox4.DataSource = chuyuankeshi()  '出院科室
        ComboBox4.DisplayMember = "出科科室"
        ComboBox4.Text = ""
        ComboBox5.DataSource = DVT()  'DVT预防措施
        ComboBox5.DisplayMember = "DVT预防措施"
        ComboBox5.Text = "无"
        ' Setting DateTimePicker2 raises its ValueChanged when the value actually changes, and
        ' that runs rqxj with equal dates.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Long
        DateTimePicker2.CustomFormat = "null"
        ' The stay is recomputed only here, so a changed entry date takes effect at the next
        ' change of DateTimePicker2.
        rqxj()
    End Sub

    Private Sub rqxj()
        Dim in1 As Date = DateTimePicker1.Value
        Dim output As Date = DateTimePicker2.Value
        Dim result As TimeSpan = output.Subtract(in1)
        ' A negative whole-day difference means the exit date is before the entry date.
        If result.Days < 0 Then
            MsgBox("出科日期不能小于入科日期", MsgBoxStyle.Exclamation, "消息框")
            ' Resetting the picker raises ValueChanged again, so rqxj reruns with equal dates and
            ' writes 1.
            DateTimePicker2.Value = DateTimePicker1.Value
            Exit Sub
        End If
        ' A same-day stay counts as one day rather than zero, which also keeps the divisor below
        ' nonzero.
        If output = in1 Then
            TextBox80.Text = 1
        Else
            ' Duration makes the value positive, and TotalDays keeps fractions: entry on the 1st
            ' at 08:00 and exit on the 4th at 20:00 gives 3.5.
            TextBox80.Text = result.Duration.TotalDays
        End If
        If TextBox7.Text <> "" Then
            ' Both texts convert to numbers implicitly, and non-numeric text throws. Example: 7 /
            ' 3 * 100 = 233.33.
            TextBox9.Text = Format(TextBox7.Text / TextBox80.Text * 100, "#.##")
        End If
    End Sub

    Private Sub ComboBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox3.KeyDown
        ' Up and Down pass through to move the selection. Any other key except Space warns and
        ' clears the text, so typed free text is not kept.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
        ElseIf e.KeyCode = Keys.Space Then
            入科科室.Show()
        Else
            MsgBox("请在下拉列表中选择或单击空格键进入筛选页面", MsgBoxStyle.Exclamation, "消息框")
            ComboBox3.Text = ""
        End If
    End Sub

    Private Sub ComboBox4_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox4.KeyDown
        ' Same rule as ComboBox3, except that Space opens the exit-department filter page.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
        ElseIf e.KeyCode = Keys.Space Then
            出科科室.Show()
        Else
            MsgBox("请在下拉列表中选择或单击空格键进入筛选页面", MsgBoxStyle.Exclamation, "消息框")
            ComboBox4.Text = ""
        End If
    End Sub

    Private Sub textbox8_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox8.KeyDown
        If e.KeyCode = Keys.Space Then
            SOFA评分.Show()
            TextBox8.Text = ""
        End If
    End Sub

    Private Sub textbox4_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox4.KeyDown
        If e.KeyCode = Keys.Space Then
            ' The APACHE page opens only once the name and hospital number are filled in.
            If TextBox1.Text = "" Or TextBox2.Text = "" Then
                MsgBox("请先输入姓名、住院号,再使用空格键调出评分页面", MsgBoxStyle.Exclamation, "消息框")
            Else
                APACHE评分.Show()
                TextBox4.Text = ""
            End If
        End If
    End Sub

    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Allows digits, backspace and a single decimal point. With "12." already typed, a second
        ' "." is rejected.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            If e.KeyChar = "." And InStr(CType(sender, TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = "-" And CType(sender, TextBox).Text = "" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        ' Without name and hospital number a tick is undone, so the medication page cannot open;
        ' an untick always clears.
        If (TextBox1.Text = "" Or TextBox2.Text = "") And CheckBox1.Checked Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            CheckBox1.Checked = False
        Else
            ' Ticking the box also enables CheckBox8.
            If CheckBox1.Checked = True Then
                CheckBox8.Enabled = True
                使用的药物.Show()
            Else
                TextBox6.Text = ""  '使用天数
                TextBox7.Text = ""  '使用量
                TextBox9.Text = ""  '用量日均
                CheckBox8.Enabled = False  '停用

                ' The twelve drug groups, yw1 to yw12, each hold a name box plus a, b and c boxes,
                ' and all of them are blanked.
                yw1.Text = ""
                yw1a.Text = ""
                yw1b.Text = ""
                yw1c.Text = ""

                yw2.Text = ""
                yw2a.Text = ""
                yw2b.Text = ""
                yw2c.Text = ""

                yw3.Text = ""
                yw3a.Text = ""
                yw3b.Text = ""
                yw3c.Text = ""

                yw4.Text = ""
                yw4a.Text = ""
                yw4b.Text = ""
                yw4c.Text = ""

                yw5.Text = ""
                yw5a.Text = ""
                yw5b.Text = ""
                yw5c.Text = ""

                yw6.Text = ""
                yw6a.Text = ""
                yw6b.Text = ""
                yw6c.Text = ""

                yw7.Text = ""  '抗菌药
                yw7a.Text = ""  '一级
                yw7b.Text = ""  '二级
                yw7c.Text = ""  '三级

                yw8.Text = ""
                yw8a.Text = ""
                yw8b.Text = ""
                yw8c.Text = ""

                yw9.Text = ""
                yw9a.Text = ""
                yw9b.Text = ""
                yw9c.Text = ""

                yw10.Text = ""
                yw10a.Text = ""
                yw10b.Text = ""
                yw10c.Text = ""

                yw11.Text = ""
                yw11a.Text = ""
                yw11b.Text = ""
                yw11c.Text = ""

                yw12.Text = ""
                yw12a.Text = ""
                yw12b.Text = ""
                yw12c.Text = ""
            End If
        End If
    End Sub

End Class
