''' <summary>
''' Drives APACHE评分 and the forms around it the way a user does, and checks the scoring, the R
''' value, saving, the list, values handed back to 数据录入, and help. Each test goes through Run, so
''' forms, databases and the noted message texts start fresh. OpenFromRecord reaches APACHE评分
''' through 数据录入 so that its patient fields come filled in. ChooseR goes through APACHE评分2 to set
''' the R value.
''' </summary>
Public Class APACHE评分Tests

    ''' <summary>
    ''' 数据录入 with name, number and age filled, and Space pressed in its APACHE II box.
    ''' </summary>
    Private Shared Function OpenFromRecord() As APACHE评分
        Dim form As 数据录入 = Forms.数据录入
        form.Show()
        form.TextBox1.Text = "张三"
        form.TextBox2.Text = "Z001"
        form.TextBox3.Text = "60"
        ' Space in TextBox4 is what opens APACHE评分 from the record; the default instance returned
        ' is expected to carry the name, number and age typed above.
        Press(form.TextBox4, Keys.Space)
        Return Forms.APACHE评分
    End Function

    ''' <summary>
    ''' 评分 total typed, and R值 with one diagnosis category chosen (none when choice is Nothing).
    ''' </summary>
    Private Shared Sub ChooseR(ByVal apache As APACHE评分, ByVal total As String, ByVal choice As Func(Of APACHE评分2, RadioButton))
        ' The total is typed before RButton opens APACHE评分2; Button1 confirms the category, and
        ' with none checked it raises the message that RValueFromTheDiagnosisCategory expects.
        apache.TextBox1.Text = total
        apache.RButton.PerformClick()
        If choice IsNot Nothing Then choice(Forms.APACHE评分2).Checked = True
        Forms.APACHE评分2.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub ItemsAreScoredAndEmptyOnesScoreNothing()
        Run(Sub()
                Dim apache As APACHE评分 = OpenFromRecord()
                ' Age 60 is expected to give 3 age points in NlfTB.
                Assert.Equal({"张三", "Z001", "60", "3"}, {apache.XmTB.Text, apache.ZyhTB.Text, apache.NlTB.Text, apache.NlfTB.Text})
                apache.TTB.Text = "39.5"
                apache.SbpTB.Text = "120"
                apache.DbpTB.Text = "80"
                apache.GCS1ComboBox.SelectedIndex = 3
                apache.GCS2ComboBox.SelectedIndex = 4
                apache.GCS3ComboBox.SelectedIndex = 4
                apache.HCTTB.Text = "55"
                ' Typing a value and then clearing it checks that an emptied item scores nothing,
                ' so APS stays 4; 93.33 is (120 + 2 × 80) / 3 rounded to two places.
                apache.HCTTB.Text = ""
                Assert.Equal({"93.33", "4"}, {apache.MapTB.Text, apache.ApsTB.Text})
                apache.PfButton.PerformClick()
                ' The total 7 is APS 4 plus 3 age points plus 0 chronic points.
                Assert.Equal({"7", "0"}, {apache.TextBox1.Text, apache.ChsTB.Text})
                Assert.True(apache.Label1.Visible)
                Assert.False(apache.DyButton.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub RValueFromTheDiagnosisCategory()
        Run(Sub()
                Dim apache As APACHE评分 = Forms.APACHE评分
                apache.Show()
                ChooseR(apache, "20", Function(categories) categories.RB13)
                Assert.Equal({"35.50", "非手术患者", "感染"}, {apache.TextBox5.Text, apache.TextBox3.Text, apache.TextBox4.Text})
                ChooseR(apache, "20", Function(categories) categories.RB30)
                Assert.Equal({"15.74", "手术患者", "多发伤"}, {apache.TextBox5.Text, apache.TextBox3.Text, apache.TextBox4.Text})
                ' With no category chosen, only the message appears and the R value of the
                ' previous choice stays.
                ChooseR(apache, "20", Nothing)
                Assert.Equal({"未进行选择，无法返回R值！"}, Messages)
                Assert.Equal("15.74", apache.TextBox5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveOnceAndListIt()
        Run(Sub()
                Dim apache As APACHE评分 = OpenFromRecord()
                ChooseR(apache, "20", Function(categories) categories.RB13)
                apache.BcButton.PerformClick()
                ' The second save of the same number Z001 is refused with the duplicate-number
                ' message.
                apache.BcButton.PerformClick()
                apache.ZyhTB.Text = "Z002"
                ' A trigger that aborts every insert into APACHE评分 makes the save under the new
                ' number Z002 fail at the database, so the list later holds only the Z001 row.
                DBOperation2.DBOperate("CREATE TRIGGER refuse BEFORE INSERT ON APACHE评分 BEGIN SELECT RAISE(ABORT, 'refused'); END")
                apache.BcButton.PerformClick()
                Assert.Equal("保存成功", Messages(0))
                Assert.StartsWith("你输入的住院号已经存在", Messages(1))
                Assert.Equal("保存失败", Messages(2))
                apache.CxButton.PerformClick()
                Dim list As APACHE_II评分查询 = Forms.APACHE_II评分查询
                Dim row As DataGridViewRow = list.DataGridView1.Rows.Cast(Of DataGridViewRow).Single()
                ' Columns 0, 1, 8, 9 and 37 are expected to hold name, number, total, R and
                ' category.
                Assert.Equal({"张三", "Z001", "20", "35.50", "感染"}, {0, 1, 8, 9, 37}.Select(Function(i) row.Cells(i).Value.ToString()))
                Assert.True(list.Label11.Visible)
                Assert.False(list.CxButton.Enabled Or list.XgButton.Enabled Or list.DyButton.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturnHandsBackScoreAndRAndTheSavedOnesComeBack()
        Run(Sub()
                Dim apache As APACHE评分 = OpenFromRecord()
                ChooseR(apache, "20", Function(categories) categories.RB13)
                apache.BcButton.PerformClick()
                ' FhButton hands the total and R back to TextBox4 and TextBox5 of 数据录入, and Space
                ' there reopens APACHE评分 showing them again.
                apache.FhButton.PerformClick()
                Dim form As 数据录入 = Forms.数据录入
                Assert.Equal({"20", "35.50"}, {form.TextBox4.Text, form.TextBox5.Text})
                Press(form.TextBox4, Keys.Space)
                Assert.Equal({"20", "35.50"}, {Forms.APACHE评分.TextBox1.Text, Forms.APACHE评分.TextBox5.Text})
                ' After TextBox5 is cleared, returning a second time fills both boxes once more.
                form.TextBox5.Text = ""
                Forms.APACHE评分.FhButton.PerformClick()
                Assert.Equal({"20", "35.50"}, {form.TextBox4.Text, form.TextBox5.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpens()
        Run(Sub()
                Forms.APACHE_II评分查询.Show()
                ' BzButton on the list opens APACHE帮助, whose text is expected to mention 试用版本.
                Forms.APACHE_II评分查询.BzButton.PerformClick()
                Assert.Contains("试用版本", Forms.APACHE帮助.TextBox1.Text)
                Assert.True(Forms.APACHE帮助.Visible)
            End Sub)
    End Sub
End Class
