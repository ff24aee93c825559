' Edits an existing patient row in 基本信息 from this form. Button1 checks that name and hospital
' number are filled, then passes TextBox2's number to Yanzheng when its caption reads 保存, or runs
' gx for any other caption. gx turns the check boxes and text boxes into strings and builds two
' UPDATE statements. It runs them through DBOperate, refreshes the 查询 form's grid and closes this
' form. gx needs four key fields filled and Button2's caption set to 已录诊断, and Button2 itself
' opens 患者诊断 only after name and number are entered.
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does no saving until the checks near the end pass, but every flag and count string is built
    ''' first whatever the outcome. Free text is escaped with SqlText inside the statements, while
    ''' flag strings are joined in directly.
    ''' </summary>
    Private Sub gx()
        Dim dbstr, zzzd, 抗菌药物, 病原送检, 是否感染, 院感, 耐药, VAP, CRBSI, CAUTI, 休克, Bundle3H, Bundle6H, Bundle3H1, Bundle3H2, Bundle3H3, Bundle3H4, Bundle6H1, Bundle6H2, Bundle6H3 As String
        Dim 人工气道, 拔管, 非计划拔管, 再插管48h, 非计划转入ICU, 重返ICU48h As String
        Dim 药物数, DDDs, AUD, 院感1, 院感2, 院感3, 院感4, 院感5, 院感6 As String
        Dim 耐药1, 耐药2, 耐药3, 耐药4, 耐药5, 耐药6 As String
        ' An unchecked flag stores "0", because the integer 0 is converted to a string. A checked
        ' flag stores the box's own caption, so renaming a caption changes the stored word. Each
        ' value is named after the column it is written to; 休克 goes to 感染性休克.
        If CheckBox1.Checked = True Then
            抗菌药物 = CheckBox1.Text
        Else
            抗菌药物 = 0
        End If
        If CheckBox8.Checked = True Then
            病原送检 = CheckBox8.Text
        Else
            病原送检 = 0
        End If
        If CheckBox2.Checked = True Then
            是否感染 = CheckBox2.Text
        Else
            是否感染 = 0
        End If
        If CheckBox3.Checked = True Then
            院感 = CheckBox3.Text
        Else
            院感 = 0
        End If
        If CheckBox4.Checked = True Then
            耐药 = CheckBox4.Text
        Else
            耐药 = 0
        End If
        ' VAP, CRBSI and CAUTI follow the same caption-or-"0" rule and fill the columns of the
        ' same names in dbstr.
        If CheckBox5.Checked = True Then
            VAP = CheckBox5.Text
        Else
            VAP = 0
        End If
        If CheckBox6.Checked = True Then
            CRBSI = CheckBox6.Text
        Else
            CRBSI = 0
        End If
        If CheckBox7.Checked = True Then
            CAUTI = CheckBox7.Text
        Else
            CAUTI = 0
        End If

        ' These flags store the fixed word 是 instead of a caption, so renaming the boxes does not
        ' change what is saved.
        If CheckBox10.Checked = True Then
            休克 = "是"
        Else
            休克 = 0
        End If
        ' The two bundle headers and their parts are read on their own, so checking bundle1 does
        ' not set Bundle3H. bundle1 to bundle4 fill the four 3h columns and bundle5 to bundle7
        ' fill the three 6h columns in zzzd.
        If CheckBox11.Checked = True Then
            Bundle3H = "是"
        Else
            Bundle3H = 0
        End If
        If CheckBox12.Checked = True Then
            Bundle6H = "是"
        Else
            Bundle6H = 0
        End If
        If bundle1.Checked = True Then
            Bundle3H1 = "是"
        Else
            Bundle3H1 = 0
        End If
        If bundle2.Checked = True Then
            Bundle3H2 = "是"
        Else
            Bundle3H2 = 0
        End If
        If bundle3.Checked = True Then
            Bundle3H3 = "是"
        Else
            Bundle3H3 = 0
        End If
        If bundle4.Checked = True Then
            Bundle3H4 = "是"
        Else
            Bundle3H4 = 0
        End If
        If bundle5.Checked = True Then
            Bundle6H1 = "是"
        Else
            Bundle6H1 = 0
        End If
        If bundle6.Checked = True Then
            Bundle6H2 = "是"
        Else
            Bundle6H2 = 0
        End If
        If bundle7.Checked = True Then
            Bundle6H3 = "是"
        Else
            Bundle6H3 = 0
        End If
        ' The airway and ICU transfer flags go back to the caption rule. 再插管48h and 重返ICU48h are
        ' written to the columns 48h再插管 and 48h重返ICU.
        If CheckBox20.Checked = True Then
            人工气道 = CheckBox20.Text
        Else
            人工气道 = 0
        End If
        If CheckBox21.Checked = True Then
            拔管 = CheckBox21.Text
        Else
            拔管 = 0
        End If
        If CheckBox22.Checked = True Then
            非计划拔管 = CheckBox22.Text
        Else
            非计划拔管 = 0
        End If
        If CheckBox23.Checked = True Then
            再插管48h = CheckBox23.Text
        Else
            再插管48h = 0
        End If
        If CheckBox30.Checked = True Then
            非计划转入ICU = CheckBox30.Text
        Else
            非计划转入ICU = 0
        End If
        If CheckBox31.Checked = True Then
            重返ICU48h = CheckBox31.Text
        Else
            重返ICU48h = 0
        End If
        ' An empty count box is saved as "0", so a blank value and a true zero look the same in
        ' the table. For example, an empty TextBox7 writes DDDs ='0'.
        If TextBox6.Text = "" Then
            药物数 = 0
        Else
            药物数 = TextBox6.Text
        End If
        ' The counts are not checked to be numbers, so any typed text is saved as it stands after
        ' SqlText escapes it. DDDs is taken as typed and is not summed here from the yw1c to yw12c
        ' boxes.
        If TextBox7.Text = "" Then
            DDDs = 0
        Else
            DDDs = TextBox7.Text
        End If
        If TextBox9.Text = "" Then
            AUD = 0
        Else
            AUD = TextBox9.Text
        End If

        ' Unlike the flags above, an unchecked 院感 box stores an empty string, not "0". A checked
        ' box stores the caption of the yg label, so all six slots share the same word.
        If yg1.Checked = True Then
            院感1 = yg.Text
        Else
            院感1 = ""
        End If
        If yg2.Checked = True Then
            院感2 = yg.Text
        Else
            院感2 = ""
        End If
        If yg3.Checked = True Then
            院感3 = yg.Text
        Else
            院感3 = ""
        End If
        If yg4.Checked = True Then
            院感4 = yg.Text
        Else
            院感4 = ""
        End If
        If yg5.Checked = True Then
            院感5 = yg.Text
        Else
            院感5 = ""
        End If
        If yg6.Checked = True Then
            院感6 = yg.Text
        Else
            院感6 = ""
        End If

        ' The 耐药 boxes follow the same rule. A checked box stores the ny label caption and an
        ' unchecked one stores an empty string.
        If ny1.Checked = True Then
            耐药1 = ny.Text
        Else
            耐药1 = ""
        End If
        If ny2.Checked = True Then
            耐药2 = ny.Text
        Else
            耐药2 = ""
        End If
        If ny3.Checked = True Then
            耐药3 = ny.Text
        Else
            耐药3 = ""
        End If
        If ny4.Checked = True Then
            耐药4 = ny.Text
        Else
            耐药4 = ""
        End If
        If ny5.Checked = True Then
            耐药5 = ny.Text
        Else
            耐药5 = ""
        End If
        If ny6.Checked = True Then
            耐药6 = ny.Text
        Else
            耐药6 = ""
        End If

        ' The four boxes match the message in order: TextBox3 is age, TextBox4 is APACHE II,
        ' TextBox5 is R and ComboBox3 is the admitting department. If any is blank, only the
        ' message is shown, nothing is written and the form stays open.
        If TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or ComboBox3.Text = "" Then
            MsgBox("关键数据未输入，如：年龄、APACHE II评分、R值、入科科室", vbExclamation, "消息框")
        Else
            ' Button2's caption serves as the sign that diagnoses are done. Any other text stops
            ' the save with a prompt and leaves the form open.
            If Button2.Text <> "已录诊断" Then
                MsgBox("请先录入诊断，再做保存数据", vbExclamation, "消息框")
            Else
                ' dbstr writes the demographics, scores, airway and ICU flags, antibiotic counts,
                ' twelve drug rows and infection flags. Both dates are formatted with yyyy-MM-dd,
                ' so the stored text keeps a four-digit year and two-digit month and day whatever
                ' the picker shows. The WHERE uses TextBox10, not TextBox2, so the row is found by
                ' its current number even when TextBox2 holds a new one.
                dbstr = "UPDATE 基本信息 SET 姓名='" + SqlText(TextBox1.Text) + "',住院号='" + SqlText(TextBox2.Text) + "',性别 ='" + SqlText(ComboBox1.Text) + "',年龄 ='" + SqlText(TextBox3.Text) + "',床号 ='" + SqlText(ChTB.Text) + "',医疗组 ='" + SqlText(ComboBox2.Text) + "'," + vbCrLf +
                        "入科日期 ='" + DateTimePicker1.Value.ToString("yyyy-MM-dd") + "',出科日期 ='" + DateTimePicker2.Value.ToString("yyyy-MM-dd") + "',住院天数 ='" + SqlText(TextBox80.Text) + "',入科科室 ='" + SqlText(ComboBox3.Text) + "',出科科室 ='" + SqlText(ComboBox4.Text) + "'," + vbCrLf +
                        "APACHEII评分 ='" + SqlText(TextBox4.Text) + "',R ='" + SqlText(TextBox5.Text) + "',SOFA ='" + SqlText(TextBox8.Text) + "',DVT ='" + SqlText(ComboBox5.Text) + "',人工气道 ='" + 人工气道 + "',拔管 ='" + 拔管 + "',非计划拔管 ='" + 非计划拔管 + "',48h再插管='" + 再插管48h + "',非计划转入ICU ='" + 非计划转入ICU + "',48h重返ICU='" + 重返ICU48h + "'," + vbCrLf +
                        "抗菌药物 ='" + 抗菌药物 + "',药物数 ='" + SqlText(药物数) + "',DDDs ='" + SqlText(DDDs) + "',AUD ='" + SqlText(AUD) + "'," + vbCrLf +
                        "药物1名称='" + SqlText(yw1.Text) + "',药物1DDD值='" + SqlText(yw1a.Text) + "',药物1总数量='" + SqlText(yw1b.Text) + "',药物1DDDs='" + SqlText(yw1c.Text) + "',药物2名称='" + SqlText(yw2.Text) + "',药物2DDD值='" + SqlText(yw2a.Text) + "',药物2总数量='" + SqlText(yw2b.Text) + "',药物2DDDs='" + SqlText(yw2c.Text) + "'," + vbCrLf +
                        "药物3名称='" + SqlText(yw3.Text) + "',药物3DDD值='" + SqlText(yw3a.Text) + "',药物3总数量='" + SqlText(yw3b.Text) + "',药物3DDDs='" + SqlText(yw3c.Text) + "',药物4名称='" + SqlText(yw4.Text) + "',药物4DDD值='" + SqlText(yw4a.Text) + "',药物4总数量='" + SqlText(yw4b.Text) + "',药物4DDDs='" + SqlText(yw4c.Text) + "'," + vbCrLf +
                        "药物5名称='" + SqlText(yw5.Text) + "',药物5DDD值='" + SqlText(yw5a.Text) + "',药物5总数量='" + SqlText(yw5b.Text) + "',药物5DDDs='" + SqlText(yw5c.Text) + "',药物6名称='" + SqlText(yw6.Text) + "',药物6DDD值='" + SqlText(yw6a.Text) + "',药物6总数量='" + SqlText(yw6b.Text) + "',药物6DDDs='" + SqlText(yw6c.Text) + "'," + vbCrLf +
                        "药物7名称='" + SqlText(yw7.Text) + "',药物7DDD值='" + SqlText(yw7a.Text) + "',药物7总数量='" + SqlText(yw7b.Text) + "',药物7DDDs='" + SqlText(yw7c.Text) + "',药物8名称='" + SqlText(yw8.Text) + "',药物8DDD值='" + SqlText(yw8a.Text) + "',药物8总数量='" + SqlText(yw8b.Text) + "',药物8DDDs='" + SqlText(yw8c.Text) + "'," + vbCrLf +
                        "药物9名称='" + SqlText(yw9.Text) + "',药物9DDD值='" + SqlText(yw9a.Text) + "',药物9总数量='" + SqlText(yw9b.Text) + "',药物9DDDs='" + SqlText(yw9c.Text) + "',药物10名称='" + SqlText(yw10.Text) + "',药物10DDD值='" + SqlText(yw10a.Text) + "',药物10总数量='" + SqlText(yw10b.Text) + "',药物10DDDs='" + SqlText(yw10c.Text) + "'," + vbCrLf +
                        "药物11名称='" + SqlText(yw11.Text) + "',药物11DDD值='" + SqlText(yw11a.Text) + "',药物11总数量='" + SqlText(yw11b.Text) + "',药物11DDDs='" + SqlText(yw11c.Text) + "',药物12名称='" + SqlText(yw12.Text) + "',药物12DDD值='" + SqlText(yw12a.Text) + "',药物12总数量='" + SqlText(yw12b.Text) + "',药物12DDDs='" + SqlText(yw12c.Text) + "'," + vbCrLf +
                        "病原送检 ='" + 病原送检 + "',是否感染 ='" + 是否感染 + "',院感 ='" + 院感 + "',耐药 ='" + 耐药 + "',VAP ='" + VAP + "',CRBSI ='" + CRBSI + "',CAUTI ='" + CAUTI + "',感染性休克 ='" + 休克 + "' WHERE 住院号='" + SqlText(TextBox10.Text) + "'"

                ' zzzd writes the six infection diagnoses, each with its own 耐药 and 院感 slot and
                ' five microbe boxes. It also writes the bundle header and item flags and the
                ' twelve general diagnoses zd1 to zd12. It uses the same TextBox10 key as dbstr.
                zzzd = "UPDATE 基本信息 SET 感染诊断1名称='" + SqlText(grzd1.Text) + "',感染诊断1耐药='" + 耐药1 + "',感染诊断1院感='" + 院感1 + "',感染诊断1微生物1='" + SqlText(wsw1a.Text) + "',感染诊断1微生物2='" + SqlText(wsw1b.Text) + "',感染诊断1微生物3='" + SqlText(wsw1c.Text) + "',感染诊断1微生物4='" + SqlText(wsw1d.Text) + "',感染诊断1微生物5='" + SqlText(wsw1e.Text) + "'," + vbCrLf +
                "感染诊断2名称='" + SqlText(grzd2.Text) + "',感染诊断2耐药='" + 耐药2 + "',感染诊断2院感='" + 院感2 + "',感染诊断2微生物1='" + SqlText(wsw2a.Text) + "',感染诊断2微生物2='" + SqlText(wsw2b.Text) + "',感染诊断2微生物3='" + SqlText(wsw2c.Text) + "',感染诊断2微生物4='" + SqlText(wsw2d.Text) + "',感染诊断2微生物5='" + SqlText(wsw2e.Text) + "'," + vbCrLf +
                "感染诊断3名称='" + SqlText(grzd3.Text) + "',感染诊断3耐药='" + 耐药3 + "',感染诊断3院感='" + 院感3 + "',感染诊断3微生物1='" + SqlText(wsw3a.Text) + "',感染诊断3微生物2='" + SqlText(wsw3b.Text) + "',感染诊断3微生物3='" + SqlText(wsw3c.Text) + "',感染诊断3微生物4='" + SqlText(wsw3d.Text) + "',感染诊断3微生物5='" + SqlText(wsw3e.Text) + "'," + vbCrLf +
                "感染诊断4名称='" + SqlText(grzd4.Text) + "',感染诊断4耐药='" + 耐药4 + "',感染诊断4院感='" + 院感4 + "',感染诊断4微生物1='" + SqlText(wsw4a.Text) + "',感染诊断4微生物2='" + SqlText(wsw4b.Text) + "',感染诊断4微生物3='" + SqlText(wsw4c.Text) + "',感染诊断4微生物4='" + SqlText(wsw4d.Text) + "',感染诊断4微生物5='" + SqlText(wsw4e.Text) + "'," + vbCrLf +
                "感染诊断5名称='" + SqlText(grzd5.Text) + "',感染诊断5耐药='" + 耐药5 + "',感染诊断5院感='" + 院感5 + "',感染诊断5微生物1='" + SqlText(wsw5a.Text) + "',感染诊断5微生物2='" + SqlText(wsw5b.Text) + "',感染诊断5微生物3='" + SqlText(wsw5c.Text) + "',感染诊断5微生物4='" + SqlText(wsw5d.Text) + "',感染诊断5微生物5='" + SqlText(wsw5e.Text) + "'," + vbCrLf +
                "感染诊断6名称='" + SqlText(grzd6.Text) + "',感染诊断6耐药='" + 耐药6 + "',感染诊断6院感='" + 院感6 + "',感染诊断6微生物1='" + SqlText(wsw6a.Text) + "',感染诊断6微生物2='" + SqlText(wsw6b.Text) + "',感染诊断6微生物3='" + SqlText(wsw6c.Text) + "',感染诊断6微生物4='" + SqlText(wsw6d.Text) + "',感染诊断6微生物5='" + SqlText(wsw6e.Text) + "'," + vbCrLf +
                "3hBundle='" + Bundle3H + "',测定乳酸浓度 ='" + Bundle3H1 + "',应用抗菌药物前留取血培养 ='" + Bundle3H2 + "',给予广谱抗菌药物 ='" + Bundle3H3 + "',给予晶体液进行复苏 ='" + Bundle3H4 + "',6hBundle='" + Bundle6H + "',重复测量乳酸水平 ='" + Bundle6H1 + "',给予升压药物进行复苏 ='" + Bundle6H2 + "',测量CVP和ScvO2='" + Bundle6H3 + "'," + vbCrLf +
                "诊断1='" + SqlText(zd1.Text) + "',诊断2='" + SqlText(zd2.Text) + "',诊断3='" + SqlText(zd3.Text) + "',诊断4='" + SqlText(zd4.Text) + "',诊断5='" + SqlText(zd5.Text) + "',诊断6='" + SqlText(zd6.Text) + "'," + vbCrLf +
                "诊断7='" + SqlText(zd7.Text) + "',诊断8='" + SqlText(zd8.Text) + "',诊断9='" + SqlText(zd9.Text) + "',诊断10='" + SqlText(zd10.Text) + "',诊断11='" + SqlText(zd11.Text) + "',诊断12='" + SqlText(zd12.Text) + "' WHERE 住院号='" + SqlText(TextBox10.Text) + "'"

                ' Both statements find the row by the hospital number in TextBox10, and dbstr also
                ' sets 住院号 from TextBox2, so zzzd runs first, while the row still holds that number.
                Dim updated As Boolean = DBOperate(zzzd) IsNot Nothing And DBOperate(dbstr) IsNot Nothing
                ' updated is true only when both DBOperate calls return something other than
                ' Nothing. And does not short-circuit, so dbstr still runs after zzzd returns
                ' Nothing, and one failure shows 更新失败 even if the other statement took effect.
                MsgBox(If(updated, "更新成功", "更新失败"), vbExclamation, "消息框")
                查询.jbxxDGV.DataSource = 查询.jbxx()
                查询.sxButton.PerformClick()
                ' The form closes on success and failure alike, after the 查询 grid is rebound to
                ' 查询.jbxx and its sxButton is clicked to redo that view.
                Me.Close()
            End If
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The click is blocked unless both name and hospital number are filled.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请输入姓名和住院号，否则无法保存!", vbExclamation, "消息框")
        Else

            ' The caption sets the mode. 保存 treats the entry as new and hands TextBox2's number to
            ' Yanzheng, and any other caption edits the existing row through gx, which keys on
            ' TextBox10.
            If Button1.Text = "保存" Then
                Yanzheng(TextBox2.Text)
            Else
                gx()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the 患者诊断 form only when the same two fields checked by Button1 are filled, and shows a
    ''' shorter prompt otherwise.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请先输入姓名、住院号", vbExclamation, "消息框")
        Else
            患者诊断.Show()
        End If
    End Sub

    ''' <summary>
    ''' Label30 shows only while TextBox4, the APACHE II box, has focus.
    ''' </summary>
    Private Sub TextBox4_GotFocus(sender As Object, e As EventArgs) Handles TextBox4.GotFocus
        Label30.Visible = True
    End Sub

    ''' <summary>
    ''' Leave hides Label30 again, so the label stays hidden whenever focus is elsewhere.
    ''' </summary>
    Private Sub TextBox4_Leave(sender As Object, e As EventArgs) Handles TextBox4.Leave
        Label30.Visible = False
    End Sub
End Class
