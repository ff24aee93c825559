' Saves one patient record from the data-entry form and keeps the infection and septic-shock
' sections consistent with their master ticks. CheckBox2 and CheckBox10 can only be ticked once
' name and admission number are filled in; a tick opens the matching detail form, and an untick
' clears every dependent control so the save sees defaults. CheckBox20 enables or clears its three
' airway sub-boxes in the same way. Yanzheng turns every control into a string and checks for a
' duplicate 住院号, the required fields and an entered diagnosis. It then sends one INSERT into 基本信息
' through DBOperate, with free text passed through SqlText.
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Name and admission number must be present before infection details can be opened. Setting
    ''' Checked back to False undoes the tick the click has just made; an untick always clears.
    ''' </summary>
    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        If (TextBox1.Text = "" Or TextBox2.Text = "") And CheckBox2.Checked Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            ' Setting Checked in code raises CheckedChanged but not Click, so this handler does
            ' not run again.
            CheckBox2.Checked = False
            Exit Sub
        End If
        ' A tick that passed the guard opens the 感染诊断 form through its default instance with Show,
        ' so this form does not wait for it to close.
        If CheckBox2.Checked = True Then
            感染诊断.Show()
        Else
            ' Clearing covers the five sub-flags (CheckBox3 to CheckBox7) and all six diagnosis
            ' slots, each with a name, five microbe fields and its yg and ny ticks. Yanzheng then
            ' writes "0" for the flags and empty strings for every slot.
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            grzd1.Text = ""
            wsw1a.Text = ""
            wsw1b.Text = ""
            wsw1c.Text = ""
            wsw1d.Text = ""
            wsw1e.Text = ""
            grzd2.Text = ""
            wsw2a.Text = ""
            wsw2b.Text = ""
            wsw2c.Text = ""
            wsw2d.Text = ""
            wsw2e.Text = ""
            grzd3.Text = ""
            wsw3a.Text = ""
            wsw3b.Text = ""
            wsw3c.Text = ""
            wsw3d.Text = ""
            wsw3e.Text = ""
            grzd4.Text = ""
            wsw4a.Text = ""
            wsw4b.Text = ""
            wsw4c.Text = ""
            wsw4d.Text = ""
            wsw4e.Text = ""
            grzd5.Text = ""
            wsw5a.Text = ""
            wsw5b.Text = ""
            wsw5c.Text = ""
            wsw5d.Text = ""
            wsw5e.Text = ""
            grzd6.Text = ""
            wsw6a.Text = ""
            wsw6b.Text = ""
            wsw6c.Text = ""
            wsw6d.Text = ""
            wsw6e.Text = ""
            yg1.Checked = False
            yg2.Checked = False
            yg3.Checked = False
            yg4.Checked = False
            yg5.Checked = False
            yg6.Checked = False
            ny1.Checked = False
            ny2.Checked = False
            ny3.Checked = False
            ny4.Checked = False
            ny5.Checked = False
            ny6.Checked = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Same gate as CheckBox2_Click, applied to the septic-shock section.
    ''' </summary>
    Private Sub CheckBox10_Click(sender As Object, e As EventArgs) Handles CheckBox10.Click
        If (TextBox1.Text = "" Or TextBox2.Text = "") And CheckBox10.Checked Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            CheckBox10.Checked = False
            Exit Sub
        End If
        ' A valid tick opens 感染性休克 without waiting for it to close.
        If CheckBox10.Checked = True Then
            感染性休克.Show()
        Else
            ' Unticking clears CheckBox11, CheckBox12 and the seven bundle steps, so Yanzheng
            ' saves 感染性休克 and every bundle column as "0".
            CheckBox11.Checked = False
            CheckBox12.Checked = False
            bundle1.Checked = False
            bundle2.Checked = False
            bundle3.Checked = False
            bundle4.Checked = False
            bundle5.Checked = False
            bundle6.Checked = False
            bundle7.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for changes made in code as well as by the user, so the three dependent
    ''' boxes follow CheckBox20 however it is set.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            ' Ticking CheckBox20 only makes 拔管, 非计划拔管 and 48h再插管 available; it does not tick them.
            CheckBox21.Enabled = True
            CheckBox22.Enabled = True
            CheckBox23.Enabled = True
        Else
            ' The boxes are cleared before they are disabled, so a disabled box never keeps a tick
            ' that would be saved as 拔管, 非计划拔管 or 48h再插管.
            CheckBox21.Checked = False
            CheckBox22.Checked = False
            CheckBox23.Checked = False

            CheckBox21.Enabled = False
            CheckBox22.Enabled = False
            CheckBox23.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Doubles every single quote so a value can sit between the quotes of a SQL string literal.
    ''' For example a'b becomes a''b, which the database reads back as a'b. Each call site wraps the
    ''' result in quotes.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

#Region "感染诊断保存数据"
    ' <summary>
    '  保存数据
    ' </summary>
    ' <param name="str">
    '  住院号
    ' </param>
    Public Function Yanzheng(ByVal str As String) As Boolean
        ' Assigning the Integer 0 to a String gives "0". So each flag below holds its checkbox
        ' caption when ticked and "0" when not, down to 重返ICU48h. Each is named after its column;
        ' 休克 goes to 感染性休克.
        Dim 抗菌药物, 病原送检, 是否感染, 院感, 耐药, VAP As String
        ' All controls are read first. Three checks then run in order: duplicate 住院号, required
        ' fields, diagnosis entered. Only when all pass is the INSERT built and run.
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
        If CheckBox5.Checked = True Then
            VAP = CheckBox5.Text
        Else
            VAP = 0
        End If
        ' CRBSI and CAUTI follow the caption-or-"0" rule. 休克 differs by storing the fixed "是"
        ' instead of CheckBox10's caption.
        Dim CRBSI, CAUTI, 休克 As String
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
        If CheckBox10.Checked = True Then
            ' 休克, Bundle3H, Bundle6H and the bundle steps go into the INSERT without SqlText. They
            ' must only hold values with no single quote, as "是" and "0" are.
            休克 = "是"
        Else
            休克 = 0
        End If
        ' bundle1 to bundle4 are saved in the 3-hour group after Bundle3H, and bundle5 to bundle7 in
        ' the 6-hour group after Bundle6H.
        Dim Bundle3H, Bundle6H, Bundle3H1, Bundle3H2, Bundle3H3, Bundle3H4, Bundle6H1, Bundle6H2, Bundle6H3 As String
        ' The bundle flags store the fixed "是" rather than a caption, so their saved value stays
        ' the same if a checkbox caption is edited.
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
        Dim 人工气道, 拔管, 非计划拔管, 再插管48h, 非计划转入ICU, 重返ICU48h As String
        ' 药物数, DDDs and AUD come from free-text boxes rather than checkboxes.
        Dim 药物数, DDDs, AUD As String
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
        ' An empty box is saved as "0", and any other text is stored as typed with no numeric
        ' check. For example "" gives "0" and "2.5" stays "2.5". DDDs and AUD below work the same
        ' way.
        If TextBox6.Text = "" Then
            药物数 = 0
        Else
            药物数 = TextBox6.Text
        End If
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
        ' All six per-slot 院感 flags take the same caption from yg when ticked. When unticked they
        ' take an empty string, not "0", so an unticked slot is stored as ''.
        Dim 院感1 As String
        If yg1.Checked = True Then
            院感1 = yg.Text
        Else
            院感1 = ""
        End If
        Dim 院感2 As String
        If yg2.Checked = True Then
            院感2 = yg.Text
        Else
            院感2 = ""
        End If
        Dim 院感3 As String
        If yg3.Checked = True Then
            院感3 = yg.Text
        Else
            院感3 = ""
        End If
        Dim 院感4 As String
        If yg4.Checked = True Then
            院感4 = yg.Text
        Else
            院感4 = ""
        End If
        Dim 院感5 As String
        If yg5.Checked = True Then
            院感5 = yg.Text
        Else
            院感5 = ""
        End If
        Dim 院感6 As String
        If yg6.Checked = True Then
            院感6 = yg.Text
        Else
            院感6 = ""
        End If
        ' The six per-slot 耐药 flags follow the same rule with ny's caption.
        Dim 耐药1 As String
        If ny1.Checked = True Then
            耐药1 = ny.Text
        Else
            耐药1 = ""
        End If
        Dim 耐药2 As String
        If ny2.Checked = True Then
            耐药2 = ny.Text
        Else
            耐药2 = ""
        End If
        Dim 耐药3 As String
        If ny3.Checked = True Then
            耐药3 = ny.Text
        Else
            耐药3 = ""
        End If
        Dim 耐药4 As String
        If ny4.Checked = True Then
            耐药4 = ny.Text
        Else
            耐药4 = ""
        End If
        Dim 耐药5 As String
        If ny5.Checked = True Then
            耐药5 = ny.Text
        Else
            耐药5 = ""
        End If
        Dim 耐药6 As String
        If ny6.Checked = True Then
            耐药6 = ny.Text
        Else
            耐药6 = ""
        End If
        Dim countsql As String
        ' The duplicate check uses the str argument, which is also the value written to 住院号, so
        ' the number checked and the number stored are the same.
        countsql = "SELECT * FROM 基本信息 WHERE 住院号='" + SqlText(str) + "'"
        Dim table As DataTable
        ' The query's DataTable is only counted for rows; any row means the admission number is
        ' already taken.
        table = DBOperate(countsql)

        ' An existing row stops the save and returns False before any other check runs.
        If table.Rows.Count >= 1 Then
            MsgBox("你输入的住院号已经存在,如果该患者多次住院，建议住院号后加02标示为第2次住院，如住院号为123456，则加后为12345602", MsgBoxStyle.Exclamation, "消息框")
            Yanzheng = False
        ElseIf TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or ComboBox3.Text = "" Then
            MsgBox("关键数据未输入，如：年龄、APACHE II评分、R值、入科科室", MsgBoxStyle.Exclamation, "消息框")
        ElseIf Button2.Text <> "已录诊断" Then
            MsgBox("请先录入诊断，再做保存数据", MsgBoxStyle.Exclamation, "消息框")
        Else
            ' Columns and values are matched only by position, group by group in the same order. A
            ' column added or moved must be added or moved at the same place in both lists. Every
            ' value, numbers and dates included, is sent as a quoted string. Dates use a
            ' four-digit year, month and day joined by hyphens and skip SqlText. The vbCrLf breaks
            ' only space the statement out.
            Dim sql As String
            sql = "INSERT INTO 基本信息(姓名,住院号,性别,年龄,床号,医疗组,入科日期,出科日期,住院天数,入科科室,出科科室, " & vbCrLf &
                "APACHEII评分,R,SOFA,DVT,人工气道,拔管,非计划拔管,48h再插管,非计划转入ICU,48h重返ICU," & vbCrLf &
                "抗菌药物,药物数,DDDs,AUD," & vbCrLf &
                "药物1名称,药物1DDD值,药物1总数量,药物1DDDs,药物2名称,药物2DDD值,药物2总数量,药物2DDDs," & vbCrLf &
                "药物3名称,药物3DDD值,药物3总数量,药物3DDDs,药物4名称,药物4DDD值,药物4总数量,药物4DDDs," & vbCrLf &
                "药物5名称,药物5DDD值,药物5总数量,药物5DDDs,药物6名称,药物6DDD值,药物6总数量,药物6DDDs," & vbCrLf &
                "药物7名称,药物7DDD值,药物7总数量,药物7DDDs,药物8名称,药物8DDD值,药物8总数量,药物8DDDs," & vbCrLf &
                "药物9名称,药物9DDD值,药物9总数量,药物9DDDs,药物10名称,药物10DDD值,药物10总数量,药物10DDDs," & vbCrLf &
                "药物11名称,药物11DDD值,药物11总数量,药物11DDDs,药物12名称,药物12DDD值,药物12总数量,药物12DDDs," & vbCrLf &
                "病原送检,是否感染,院感,耐药,VAP,CRBSI,CAUTI,感染性休克," & vbCrLf &
                "感染诊断1名称,感染诊断1耐药,感染诊断1院感,感染诊断1微生物1,感染诊断1微生物2,感染诊断1微生物3,感染诊断1微生物4,感染诊断1微生物5," & vbCrLf &
                "感染诊断2名称,感染诊断2耐药,感染诊断2院感,感染诊断2微生物1,感染诊断2微生物2,感染诊断2微生物3,感染诊断2微生物4,感染诊断2微生物5," & vbCrLf &
                "感染诊断3名称,感染诊断3耐药,感染诊断3院感,感染诊断3微生物1,感染诊断3微生物2,感染诊断3微生物3,感染诊断3微生物4,感染诊断3微生物5," & vbCrLf &
                "感染诊断4名称,感染诊断4耐药,感染诊断4院感,感染诊断4微生物1,感染诊断4微生物2,感染诊断4微生物3,感染诊断4微生物4,感染诊断4微生物5," & vbCrLf &
                "感染诊断5名称,感染诊断5耐药,感染诊断5院感,感染诊断5微生物1,感染诊断5微生物2,感染诊断5微生物3,感染诊断5微生物4,感染诊断5微生物5," & vbCrLf &
                "感染诊断6名称,感染诊断6耐药,感染诊断6院感,感染诊断6微生物1,感染诊断6微生物2,感染诊断6微生物3,感染诊断6微生物4,感染诊断6微生物5," & vbCrLf &
                "3hBundle,测定乳酸浓度,应用抗菌药物前留取血培养,给予广谱抗菌药物,给予晶体液进行复苏,6hBundle,重复测量乳酸水平,给予升压药物进行复苏,测量CVP和ScvO2," & vbCrLf &
                "诊断1,诊断2,诊断3,诊断4,诊断5,诊断6,诊断7,诊断8,诊断9,诊断10,诊断11,诊断12) VALUES(" &
                "'" & SqlText(TextBox1.Text) & "','" & SqlText(str) & "','" & SqlText(ComboBox1.Text) & "','" & SqlText(TextBox3.Text) & "','" & SqlText(ChTB.Text) & "','" & SqlText(ComboBox2.Text) & "'," & vbCrLf &
                "'" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "','" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "','" & SqlText(TextBox80.Text) & "','" & SqlText(ComboBox3.Text) & "','" & SqlText(ComboBox4.Text) & "'," & vbCrLf &
                 "'" & SqlText(TextBox4.Text) & "','" & SqlText(TextBox5.Text) & "','" & SqlText(TextBox8.Text) & "','" & SqlText(ComboBox5.Text) & "','" & SqlText(人工气道) & "','" & SqlText(拔管) & "','" & SqlText(非计划拔管) & "','" & SqlText(再插管48h) &
                  "','" & SqlText(非计划转入ICU) & "','" & SqlText(重返ICU48h) & "'," & vbCrLf &
                   "'" & SqlText(抗菌药物) & "','" & SqlText(药物数) & "','" & SqlText(DDDs) & "','" & SqlText(AUD) & "'," & vbCrLf &
                    "'" & SqlText(yw1.Text) & "','" & SqlText(yw1a.Text) & "','" & SqlText(yw1b.Text) & "','" & SqlText(yw1c.Text) & "','" & SqlText(yw2.Text) & "','" & SqlText(yw2a.Text) & "','" & SqlText(yw2b.Text) & "','" & SqlText(yw2c.Text) & "'," & vbCrLf &
                  "'" & SqlText(yw3.Text) & "','" & SqlText(yw3a.Text) & "','" & SqlText(yw3b.Text) & "','" & SqlText(yw3c.Text) & "','" & SqlText(yw4.Text) & "','" & SqlText(yw4a.Text) & "','" & SqlText(yw4b.Text) & "','" & SqlText(yw4c.Text) & "'," & vbCrLf &
                  "'" & SqlText(yw5.Text) & "','" & SqlText(yw5a.Text) & "','" & SqlText(yw5b.Text) & "','" & SqlText(yw5c.Text) & "','" & SqlText(yw6.Text) & "','" & SqlText(yw6a.Text) & "','" & SqlText(yw6b.Text) & "','" & SqlText(yw6c.Text) & "'," & vbCrLf &
                  "'" & SqlText(yw7.Text) & "','" & SqlText(yw7a.Text) & "','" & SqlText(yw7b.Text) & "','" & SqlText(yw7c.Text) & "','" & SqlText(yw8.Text) & "','" & SqlText(yw8a.Text) & "','" & SqlText(yw8b.Text) & "','" & SqlText(yw8c.Text) & "'," & vbCrLf &
                  "'" & SqlText(yw9.Text) & "','" & SqlText(yw9a.Text) & "','" & SqlText(yw9b.Text) & "','" & SqlText(yw9c.Text) & "','" & SqlText(yw10.Text) & "','" & SqlText(yw10a.Text) & "','" & SqlText(yw10b.Text) & "','" & SqlText(yw10c.Text) & "'," & vbCrLf &
                  "'" & SqlText(yw11.Text) & "','" & SqlText(yw11a.Text) & "','" & SqlText(yw11b.Text) & "','" & SqlText(yw11c.Text) & "','" & SqlText(yw12.Text) & "','" & SqlText(yw12a.Text) & "','" & SqlText(yw12b.Text) & "','" & SqlText(yw12c.Text) & "'," & vbCrLf &
                  "'" & SqlText(病原送检) & "','" & SqlText(是否感染) & "','" & SqlText(院感) & "','" & SqlText(耐药) & "','" & SqlText(VAP) & "','" & SqlText(CRBSI) & "','" & SqlText(CAUTI) & "','" & 休克 & "'," & vbCrLf &
                   "'" & SqlText(grzd1.Text) & "','" & SqlText(耐药1) & "','" & SqlText(院感1) & "','" & SqlText(wsw1a.Text) & "','" & SqlText(wsw1b.Text) & "','" & SqlText(wsw1c.Text) & "','" & SqlText(wsw1d.Text) & "','" & SqlText(wsw1e.Text) & "'," & vbCrLf &
                   "'" & SqlText(grzd2.Text) & "','" & SqlText(耐药2) & "','" & SqlText(院感2) & "','" & SqlText(wsw2a.Text) & "','" & SqlText(wsw2b.Text) & "','" & SqlText(wsw2c.Text) & "','" & SqlText(wsw2d.Text) & "','" & SqlText(wsw2e.Text) & "'," & vbCrLf &
                  "'" & SqlText(grzd3.Text) & "','" & SqlText(耐药3) & "','" & SqlText(院感3) & "','" & SqlText(wsw3a.Text) & "','" & SqlText(wsw3b.Text) & "','" & SqlText(wsw3c.Text) & "','" & SqlText(wsw3d.Text) & "','" & SqlText(wsw3e.Text) & "'," & vbCrLf &
                  "'" & SqlText(grzd4.Text) & "','" & SqlText(耐药4) & "','" & SqlText(院感4) & "','" & SqlText(wsw4a.Text) & "','" & SqlText(wsw4b.Text) & "','" & SqlText(wsw4c.Text) & "','" & SqlText(wsw4d.Text) & "','" & SqlText(wsw4e.Text) & "'," & vbCrLf &
                  "'" & SqlText(grzd5.Text) & "','" & SqlText(耐药5) & "','" & SqlText(院感5) & "','" & SqlText(wsw5a.Text) & "','" & SqlText(wsw5b.Text) & "','" & SqlText(wsw5c.Text) & "','" & SqlText(wsw5d.Text) & "','" & SqlText(wsw5e.Text) & "'," & vbCrLf &
                  "'" & SqlText(grzd6.Text) & "','" & SqlText(耐药6) & "','" & SqlText(院感6) & "','" & SqlText(wsw6a.Text) & "','" & SqlText(wsw6b.Text) & "','" & SqlText(wsw6c.Text) & "','" & SqlText(wsw6d.Text) & "','" & SqlText(wsw6e.Text) & "'," & vbCrLf &
                   "'" & Bundle3H & "','" & Bundle3H1 & "','" & Bundle3H2 & "','" & Bundle3H3 & "','" & Bundle3H4 & "','" & Bundle6H & "','" & Bundle6H1 & "','" & Bundle6H2 & "','" & Bundle6H3 & "'," & vbCrLf &
                   "'" & SqlText(zd1.Text) & "','" & SqlText(zd2.Text) & "','" & SqlText(zd3.Text) & "','" & SqlText(zd4.Text) & "','" & SqlText(zd5.Text) & "','" & SqlText(zd6.Text) & "','" & SqlText(zd7.Text) & "','" & SqlText(zd8.Text) & "'," & vbCrLf &
                   "'" & SqlText(zd9.Text) & "','" & SqlText(zd10.Text) & "','" & SqlText(zd11.Text) & "','" & SqlText(zd12.Text) & "')"
            ' Only a record that the insert stored is reported saved and returns True.
            Yanzheng = DBOperate(sql) IsNot Nothing
            ' The message reports the result either way; Yanzheng already holds the value the
            ' caller receives.
            MsgBox(If(Yanzheng, "保存成功", "保存失败"), MsgBoxStyle.Exclamation, "消息框")
        End If

    End Function
#End Region

End Class
