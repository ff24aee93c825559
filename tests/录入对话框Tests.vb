''' <summary>
''' Fills in a record through 数据录入 and its dialogs for drugs, infection, septic shock and diagnoses,
''' saves it with SaveRecord, then reads back the single stored row. Each test checks the column
''' values that the dialog's choices should produce. Saved requires exactly one row in 基本信息, so each
''' test stores one record only.
''' </summary>
Public Class 录入对话框Tests

    Private Shared Function Saved(ParamArray columns() As String) As String()
        ' Single throws unless exactly one record was saved, so a missing or repeated save fails
        ' the test.
        Dim row As DataRow = SavedRecords().Cast(Of DataRow).Single()
        Return columns.Select(Function(c) row(c).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub DrugsAreSavedWithTheirDDDsAndAUD()
        Run(Sub()
                SaveRecord("张三", "Z001", Sub(form)
                                             ' Click toggles CheckBox1 as a user would, which is
                                             ' expected to open 使用的药物.
                                             Click(form.CheckBox1)
                                             Dim drugs As 使用的药物 = Forms.使用的药物
                                             drugs.yw(0, 0).Text = "头孢曲松"
                                             drugs.yw(0, 1).Text = "2"
                                             drugs.yw(0, 2).Text = "6"
                                             drugs.Button1.PerformClick()
                                         End Sub)
                ' A total of 6 with a DDD value of 2 gives 3 DDDs; AUD 100 matches 3 DDDs over the
                ' three-day stay that SaveRecord enters, times 100.
                Assert.Equal({"是", "头孢曲松", "2", "6", "3", "1", "3", "100"},
                             Saved("抗菌药物", "药物1名称", "药物1DDD值", "药物1总数量", "药物1DDDs", "药物数", "DDDs", "AUD"))
            End Sub)
    End Sub

    <Fact>
    Public Sub InfectionDiagnosesAndFlagsAreSaved()
        Run(Sub()
                SaveRecord("张三", "Z001", Sub(form)
                                             Click(form.CheckBox2)
                                             Dim infection As 感染诊断 = Forms.感染诊断
                                             Assert.Contains("肺部感染", infection.grzd(0).Items.Cast(Of String))
                                             Assert.Contains("鲍曼不动杆菌", infection.wsw(0, 0).Items.Cast(Of String))
                                             infection.grzd(0).Text = "肺部感染"
                                             infection.yg(0).Checked = True
                                             infection.wsw(0, 0).Text = "鲍曼不动杆菌"
                                             infection.grzd(1).Text = "足部感染"
                                             infection.ny(1).Checked = True
                                             ' Only flags 0 and 2 are checked, so the flag left
                                             ' unchecked is saved as "0", while unchecked boxes
                                             ' for each diagnosis are saved as empty text.
                                             infection.Flags(0).Checked = True
                                             infection.Flags(2).Checked = True
                                             infection.Button1.PerformClick()
                                         End Sub)
                ' Diagnosis 1 marks 院感 and diagnosis 2 marks 耐药, and each leaves the other column
                ' empty.
                Assert.Equal({"是", "院感", "0", "VAP", "肺部感染", "", "院感", "鲍曼不动杆菌", "足部感染", "耐药", ""},
                             Saved("是否感染", "院感", "耐药", "VAP", "感染诊断1名称", "感染诊断1耐药", "感染诊断1院感", "感染诊断1微生物1", "感染诊断2名称", "感染诊断2耐药", "感染诊断2院感"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SepticShockBundlesAreSaved()
        Run(Sub()
                SaveRecord("张三", "Z001", Sub(form)
                                             Click(form.CheckBox10)
                                             Dim shock As 感染性休克 = Forms.感染性休克
                                             ' Steps 0 and 5 check the two bundle columns, and
                                             ' steps 1 and 8 check the first and last sub-steps;
                                             ' the steps left unchecked are saved as "0".
                                             For Each i In {0, 1, 5, 8}
                                                 shock.Steps(i).Checked = True
                                             Next
                                             shock.Button1.PerformClick()
                                         End Sub)
                ' 3hBundle and 6hBundle begin with a digit, and the SQL for them is accepted only
                ' because OleDbCommand puts such identifiers in double quotes.
                Assert.Equal({"是", "是", "是", "0", "0", "0", "是", "0", "0", "是"},
                             Saved("感染性休克", "3hBundle", "测定乳酸浓度", "应用抗菌药物前留取血培养", "给予广谱抗菌药物", "给予晶体液进行复苏", "6hBundle", "重复测量乳酸水平", "给予升压药物进行复苏", "测量CVP和ScvO2"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DiagnosesShowWhatTheRecordHoldsAndCancelKeepsIt()
        Run(Sub()
                SaveRecord("张三", "Z001", Sub(form)
                                             ' After SaveRecord has entered a diagnosis, Button2
                                             ' is expected to read 已录诊断.
                                             Assert.Equal("已录诊断", form.Button2.Text)
                                             form.Button2.PerformClick()
                                             Dim diagnoses As 患者诊断 = Forms.患者诊断
                                             Assert.Equal("肺炎", diagnoses.zd(0).Text)
                                             diagnoses.zd(1).Text = "呼吸衰竭"
                                             diagnoses.Button1.PerformClick()
                                             ' Reopening 患者诊断 shows what was kept, and Button2
                                             ' there cancels, so the text typed into the third box
                                             ' is not saved.
                                             form.Button2.PerformClick()
                                             Forms.患者诊断.zd(2).Text = "不要"
                                             Forms.患者诊断.Button2.PerformClick()
                                         End Sub)
                Assert.Equal({"肺炎", "呼吸衰竭", ""}, Saved("诊断1", "诊断2", "诊断3"))
            End Sub)
    End Sub
End Class
