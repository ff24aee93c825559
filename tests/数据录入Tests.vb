''' <summary>
''' Drives the data-entry form through shared helpers and checks what reaches the database and which
''' messages are raised. Each test runs inside Run and saves records with SaveRecord, which takes an
''' optional callback that adjusts the form before saving. Results are read back through
''' SavedRecords and the collected Messages list. The tests cover saving and the ways a save is
''' refused, and the guard that keeps score pages and checkboxes closed until a name and number are
''' entered. They also cover picking and adding departments through their search forms, the SOFA
''' total written back to the form, and the stay length kept in step with the two date pickers.
''' </summary>
Public Class 数据录入Tests

    <Fact>
    Public Sub SaveInsertsTheRecord()
        Run(Sub()
                SaveRecord("张三", "Z001")
                ' Single fails the test if the save wrote no row or more than one.
                Dim row As DataRow = SavedRecords().Cast(Of DataRow).Single()
                ' With no overrides, the record carries these values; 住院天数 is 3 because the dates
                ' run from 1 to 4 December.
                Assert.Equal({"张三", "Z001", "60", "17", "30", "急诊科", "2026-12-01", "2026-12-04", "3", "肺炎"},
                             {"姓名", "住院号", "年龄", "APACHEII评分", "R", "入科科室", "入科日期", "出科日期", "住院天数", "诊断1"}.Select(Function(c) row(c).ToString()))
                Assert.Equal({"保存成功"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveRefusesTakenNumberMissingKeyFieldAndNoDiagnosis()
        Run(Sub()
                SaveRecord("张三", "Z001")
                ' Clearing here leaves only the results of the next four saves, in order, so
                ' Messages(0) to Messages(3) map to them one by one.
                Messages.Clear()
                SaveRecord("李四", "Z001")
                ' Blanking the admitting department counts as a missing key field.
                SaveRecord("王五", "Z002", Sub(form) form.ComboBox3.Text = "")
                SaveRecord("赵六", "Z003", diagnosis:="")
                ' The database refuses the record, as it refuses a value it can't take.
                Query("CREATE TRIGGER refuse BEFORE INSERT ON 基本信息 BEGIN SELECT RAISE(ABORT, 'refused'); END")
                SaveRecord("孙七", "Z004")
                ' Only the first Z001 record got in; the duplicate, the two incomplete ones and
                ' the one blocked by the trigger all left the table unchanged.
                Assert.Equal(1, SavedRecords().Count)
                Assert.StartsWith("你输入的住院号已经存在", Messages(0))
                Assert.StartsWith("关键数据未输入", Messages(1))
                Assert.Equal("请先录入诊断，再做保存数据", Messages(2))
                Assert.Equal({"保存失败"}, Messages.Skip(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub PagesStayClosedWithoutNameAndNumber()
        Run(Sub()
                Dim form As 数据录入 = Forms.数据录入
                form.Show()
                form.TextBox1.Text = "张三"
                ' Each of the four attempts adds one message; the space-key prompt is worded
                ' differently from the three checkbox prompts.
                Press(form.TextBox4, Keys.Space)
                Click(form.CheckBox1)
                Click(form.CheckBox2)
                Click(form.CheckBox10)
                Assert.Equal({"请先输入姓名、住院号,再使用空格键调出评分页面", "请先输入姓名、住院号", "请先输入姓名、住院号", "请先输入姓名、住院号"}, Messages)
                Assert.False(form.CheckBox1.Checked Or form.CheckBox2.Checked Or form.CheckBox10.Checked)
                ' No score page was opened, so the entry form is still the only open form.
                Assert.Equal({"数据录入"}, Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name))
            End Sub)
    End Sub

    <Fact>
    Public Sub DepartmentsArePickedAndAddedOnes()
        Run(Sub()
                Dim form As 数据录入 = Forms.数据录入
                form.Show()
                Press(form.ComboBox3, Keys.Space)
                ' The search code jzk resolves to 急诊科 and fills the entry form's combo box.
                Forms.入科科室.TextBox2.Text = "jzk"
                Forms.入科科室.Button2.PerformClick()
                Assert.Equal("急诊科", form.ComboBox3.Text)

                Press(form.ComboBox4, Keys.Space)
                Forms.出科科室.Button1.PerformClick()
                Forms.出科科室列表.TextBox1.Text = "康复医学科"
                Forms.出科科室列表.TextBox2.Text = "kfyxk"
                Forms.出科科室列表.AddButton.PerformClick()
                Forms.出科科室列表.Close()
                ' Searching in upper case finds the department just added under the lower-case
                ' code kfyxk.
                Forms.出科科室.TextBox2.Text = "KFYXK"
                Forms.出科科室.Button2.PerformClick()
                Assert.Equal("康复医学科", form.ComboBox4.Text)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub SofaTotalComesBack()
        Run(Sub()
                Dim form As 数据录入 = Forms.数据录入
                form.Show()
                Press(form.TextBox8, Keys.Space)
                Dim sofa As SOFA评分 = Forms.SOFA评分
                ' The six chosen grades add up to 7, which Button1 writes back into TextBox8.
                For Each grade In {sofa.RadioButton2, sofa.RadioButton13, sofa.RadioButton21, sofa.RadioButton31, sofa.RadioButton41, sofa.RadioButton55}
                    grade.Checked = True
                Next
                sofa.Button1.PerformClick()
                Assert.Equal("7", form.TextBox8.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StayLengthAndDischargeBeforeAdmission()
        Run(Sub()
                Dim form As 数据录入 = Forms.数据录入
                form.Show()
                form.DateTimePicker1.Value = #12/1/2026#
                form.DateTimePicker2.Value = #12/4/2026#
                Assert.Equal("3", form.TextBox80.Text)
                ' A discharge date before admission is refused: the picker snaps back to the
                ' admission date and the stay then reads 1 for a same-day stay, against 3 for 1 to
                ' 4 December.
                form.DateTimePicker2.Value = #11/30/2026#
                Assert.Equal({"出科日期不能小于入科日期"}, Messages)
                Assert.Equal(#12/1/2026#, form.DateTimePicker2.Value)
                Assert.Equal("1", form.TextBox80.Text)
            End Sub)
    End Sub
End Class
