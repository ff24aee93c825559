''' <summary>
''' Checks the query form that lists saved records and computes statistics over them. Each test
''' saves records through the entry form with SaveRecord, or inserts a row straight into 基本信息 with
''' UI.Query, then opens the query form and reads its grid and text boxes. Ticking CheckBox4 fills
''' the statistics boxes from the listed records, so the assertions come after it. The tests cover
''' listing order and row colours, the controls disabled behind the trial limit, averages and
''' counts, how empty fields enter the averages, and opening the APACHE II score list for the chosen
''' row.
''' </summary>
Public Class 查询Tests

    <Fact>
    Public Sub ListsRecordsNewestFirstBehindTheTrialLimit()
        Run(Sub()
                SaveRecord("张三", "Z001")
                SaveRecord("李四", "Z002", Sub(form) form.DateTimePicker1.Value = #11/15/2026#)
                SaveRecord("王五", "Z003", Sub(form)
                                             form.DateTimePicker1.Value = #12/2/2026#
                                             form.ComboBox4.Text = "死亡"
                                         End Sub)
                Dim query As 查询 = Forms.查询
                query.Show()
                ' Drawing the grid into a bitmap makes it paint once, so any row styling applied
                ' while painting is in place before the colours are read.
                Using shown As New Drawing.Bitmap(query.jbxxDGV.Width, query.jbxxDGV.Height)
                    query.jbxxDGV.DrawToBitmap(shown, New Drawing.Rectangle(Drawing.Point.Empty, shown.Size))
                End Using
                Dim rows = query.jbxxDGV.Rows.Cast(Of DataGridViewRow)
                ' Rows sort by admission date, newest first: Z003 on 2 December, Z001 on 1
                ' December, Z002 on 15 November.
                Assert.Equal({"Z003", "Z001", "Z002"}, rows.Select(Function(r) r.Cells(2).Value.ToString()))
                ' Only the row whose discharge department is 死亡 keeps the default colour; the
                ' other two are pink.
                Assert.Equal({False, True, True}, rows.Select(Function(r) r.DefaultCellStyle.BackColor = Drawing.Color.LightPink))
                Assert.Equal("3", query.TextBox5.Text)
                ' With three records listed, the trial label shows and the four buttons and two
                ' inputs checked below stay disabled.
                Assert.True(query.Label78.Visible)
                Assert.False(query.cxButton.Enabled Or query.xgButton.Enabled Or query.scButton.Enabled Or query.dcButton.Enabled Or query.TextBox2.Enabled Or query.CheckBox5.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub StatisticsCountTheListedRecords()
        Run(Sub()
                SaveRecord("张三", "Z001", Sub(form)
                                             form.ComboBox4.Text = "死亡"
                                             form.CheckBox20.Checked = True
                                             form.CheckBox10.Checked = True
                                             form.grzd1.Text = "肺部感染"
                                         End Sub)
                SaveRecord("李四", "Z002", Sub(form)
                                             form.ComboBox1.Text = "女"
                                             form.TextBox3.Text = "40"
                                             form.TextBox4.Text = "8"
                                             form.ComboBox3.Text = "市人民医院"
                                             form.ComboBox4.Text = "出院（放弃）"
                                             form.CheckBox10.Checked = True
                                             form.grzd1.Text = "足部感染"
                                         End Sub)
                SaveRecord("王五", "Z003", Sub(form)
                                             form.TextBox3.Text = "71"
                                             form.TextBox4.Text = "22"
                                             form.ComboBox3.Text = "普通外科"
                                         End Sub)
                Dim query As 查询 = Forms.查询
                query.Show()
                query.CheckBox4.Checked = True
                ' Mean age is (60 + 40 + 71) / 3 = 57, and 66.67 is 2 of the 3 records as a
                ' percentage.
                Assert.Equal({"57", "2", "2", "66.67", "1", "1", "2", "1", "1", "1", "1"},
                             {query.TextBox1, query.TextBox3, query.TextBox8, query.TextBox9, query.TextBox24, query.pf010aTB, query.pf15aTB, query.pf1520aTB, query.pf2025aTB, query.grbw1a, query.grbw11a}.Select(Function(box) box.Text))
                ' The three admitting departments, 急诊科 from the default record, 市人民医院 and 普通外科,
                ' are each counted once.
                Assert.Equal({"1", "1", "1"}, {query.RcyJzTB.Text, query.RcyYwTB.Text, query.RcyPtTB.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub StatisticsCountAnEmptyStayOrScoreAsNothing()
        Run(Sub()
                SaveRecord("张三", "Z001")
                ' This row bypasses the entry form, so its APACHE II score and stay length are
                ' left empty.
                UI.Query("INSERT INTO 基本信息(姓名,住院号,年龄,入科日期) VALUES(?,?,?,?)", "李四", "Z002", "40", "2026-12-02")
                Dim query As 查询 = Forms.查询
                query.Show()
                query.CheckBox4.Checked = True
                ' Empty fields add nothing to the sums, but the record still counts in the
                ' divisor: mean age (60 + 40) / 2 = 50, score 17 / 2 = 8.5, stay 3 / 2 = 1.5, and
                ' only the score of 17 falls into a band.
                Assert.Equal({"50", "8.5", "1.5", "1"}, {query.TextBox1, query.TextBox6, query.TextBox37, query.pf15aTB}.Select(Function(box) box.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintButtonOpensTheScoreListForTheChosenRow()
        Run(Sub()
                SaveRecord("张三", "Z001")
                SaveRecord("李四", "Z002", Sub(form) form.DateTimePicker1.Value = #11/15/2026#)
                Dim query As 查询 = Forms.查询
                query.Show()
                ' Row 1 is Z002, admitted before Z001, because the list is newest first.
                query.jbxxDGV.CurrentCell = query.jbxxDGV.Rows(1).Cells(1)
                ' The click goes through the grid's protected OnCellClick because DataGridView has
                ' no public way to click a cell, so the form's cell-click handling runs before
                ' dyButton is pressed.
                GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(query.jbxxDGV, {New DataGridViewCellEventArgs(1, 1)})
                query.dyButton.PerformClick()
                Assert.Equal("Z002", Forms.APACHE_II评分查询.ZyhTB.Text)
            End Sub)
    End Sub
End Class
