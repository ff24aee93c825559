''' <summary>
''' A new record as a user enters it in 数据录入: name, number, age 60, APACHE II 17, R 30, 入科科室
''' 急诊科, a stay from 2026-12-01 to 2026-12-04, a diagnosis through 患者诊断 (none when diagnosis is
''' empty); then more changes, and 保存.
''' </summary>
Friend Module Records
    Sub SaveRecord(ByVal name As String, ByVal number As String, Optional ByVal more As Action(Of 数据录入) = Nothing, Optional ByVal diagnosis As String = "肺炎")
        Dim form As 数据录入 = Forms.数据录入
        form.Show()
        form.TextBox1.Text = name
        form.TextBox2.Text = number
        form.TextBox3.Text = "60"
        form.TextBox4.Text = "17"
        form.TextBox5.Text = "30"
        form.ComboBox3.Text = "急诊科"
        form.DateTimePicker1.Value = #12/1/2026#
        form.DateTimePicker2.Value = #12/4/2026#
        If diagnosis <> "" Then
            form.Button2.PerformClick()
            Forms.患者诊断.zd(0).Text = diagnosis
            Forms.患者诊断.Button1.PerformClick()
        End If
        If more IsNot Nothing Then more(form)
        form.Button1.PerformClick()
        form.Close()
    End Sub

    Function SavedRecords() As DataRowCollection
        Return Query("SELECT * FROM 基本信息 ORDER BY ID").Rows
    End Function
End Module
