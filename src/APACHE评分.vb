' Scores an ICU patient's APACHE II assessment from vital signs, lab values, age, Glasgow
' responses and chronic-health ticks, then saves, updates or prints it. Each reading box's
' TextChanged handler turns its raw value into a point band kept in a form-level Single field and
' calls Sumaps, which writes the band total into ApsTB. The age handler fills NlfTB, the
' chronic-health checkboxes set ChsTB, and PfButton adds the three boxes into the total. Loading
' copies patient identity from the 数据录入 and Form1 forms, binds the saved APACHE评分 rows to
' DataGridView2 and prefills results saved under the same hospital number. Saving inserts or
' updates by hospital number through DBOperation2, and printing writes into a ReoGrid template
' sheet loaded at startup.
Imports System.IO
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Print
Imports unvell.ReoGrid.IO
Public Class APACHE评分
    ''' <summary>
    ''' Each reading field holds the raw value only briefly: its TextChanged handler overwrites it
    ''' with the point band, and Sumaps, the GCS handlers and the print method read the band. SBP
    ''' and DBP stay raw, nl holds the age band, GCS1 to GCS3 hold the selected index plus one, and
    ''' APS holds the running sum.
    ''' </summary>
    Dim nl, T, SBP, DBP, MAP, P, R, PH, HCO3, PaO2, DO2, Na, K, Cr, WBC, HCT, GCS1, GCS2, GCS3, APS As Single '宏变量名 Single型 
    ''' <summary>
    ''' Yanzheng and GX fill the checkbox flags with "是" when the box is ticked and empty text
    ''' otherwise. GCSE, GCSV and GCSM hold the selected Glasgow item text and stay empty until a
    ''' selection is made, and the print method tests that.
    ''' </summary>
    Dim ARF, GCSE, GCSV, GCSM, mxb1, mxb2, mxb3, mxb4, mxb5, ss1, ss2 As String
    ''' <summary>
    ''' Identity fields are copied from 数据录入 and Form1, so those forms must already hold them. With
    ''' no name, the return button is hidden, because it writes results back into 数据录入.
    ''' </summary>
    Private Sub APACHE评分_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "ICU信息化系统 — " + Me.Text + "  ~  " + Form1.YyTB.Text
        XmTB.Text = 数据录入.TextBox1.Text
        ZyhTB.Text = 数据录入.TextBox2.Text
        NlTB.Text = 数据录入.TextBox3.Text
        YyTB.Text = Form1.YyTB.Text
        If XmTB.Text = "" Then
            FhButton.Visible = False
        End If
        ' LoadClass must run before xianshi, which scans the rows bound here.
        DataGridView2.DataSource = LoadClass()
        xianshi()
        ' The template is loaded once, and DyButton_Click writes every later print into this same
        ' worksheet.
        Using ms As New MemoryStream(My.Resources.DYtemplate)
            Grid.Load(ms, FileFormat.ReoGridFormat)
        End Using
        BtLabel.Text = YyTB.Text + "   APACHE II评分软件"
        ' Centres the title across the form, e.g. a 1000-wide form and a 300-wide label give x =
        ' 500 - 150 = 350.
        Dim x As Double
        x = (Me.Width / 2) - (BtLabel.Width / 2)
        BtLabel.Location = New Point(CInt(x), 18)
        ' Without a hospital name, printing is disabled and Label1 is shown instead.
        If YyTB.Text = "" Then
            Label1.Visible = True
            DyButton.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sets the grid read-only, then returns the eight summary columns of every saved assessment,
    ''' in the order xianshi indexes them.
    ''' </summary>
    Public Function LoadClass() As DataTable
        DataGridView2.ReadOnly = True
        Return DBOperation2.DBOperate("SELECT 姓名,住院号,评估日期,年龄分,APS分,CHS分,评分,R值 FROM APACHE评分")
    End Function
    Private Sub xianshi()
        Dim i As Integer
        ' An empty table runs the loop zero times and leaves every box unchanged.
        For i = 0 To DataGridView2.Rows.Count - 1
            ' Cell indexes follow the column order of the SELECT in LoadClass (2 date, 3 age
            ' points, 4 APS, 5 CHS, 6 total, 7 R). Every matching row is applied in turn, so the
            ' last match wins.
            If DataGridView2.Rows(i).Cells(1).Value = ZyhTB.Text Then
                DateTimePicker1.Value = DataGridView2.Rows(i).Cells(2).Value
                NlfTB.Text = DataGridView2.Rows(i).Cells(3).Value
                ApsTB.Text = DataGridView2.Rows(i).Cells(4).Value
                ChsTB.Text = DataGridView2.Rows(i).Cells(5).Value
                ' TextBox1 gets the stored total. The R value fills both TextBox2, which BcButton
                ' checks before saving, and TextBox5, which is the value saved and handed back.
                TextBox1.Text = DataGridView2.Rows(i).Cells(6).Value
                TextBox2.Text = DataGridView2.Rows(i).Cells(7).Value
                TextBox5.Text = DataGridView2.Rows(i).Cells(7).Value
            End If
        Next
    End Sub
#Region "赋值；修改；计算"
    ''' <summary>
    ''' Age points are 0 under 45, 2 for 45 to 54, 3 for 55 to 64, 5 for 65 to 74 and 6 from 75 up;
    ''' e.g. age 60 shows 3. Val reads only the leading number, so empty text scores 0. Load sets
    ''' NlTB, so this fills NlfTB automatically.
    ''' </summary>
    Private Sub NlTB_TextChanged(sender As Object, e As EventArgs) Handles NlTB.TextChanged
        nl = Val(NlTB.Text) '将年龄转化为宏变量
        If nl < 45 Then '参数计算
            nl = 0
        ElseIf nl >= 45 And nl < 55 Then
            nl = 2
        ElseIf nl >= 55 And nl < 65 Then
            nl = 3
        ElseIf nl >= 65 And nl < 75 Then
            nl = 5
        Else : nl = 6
        End If
        NlfTB.Text = nl '将参数赋值到年龄
    End Sub
    ''' <summary>
    ''' Refuses while the total or TextBox2 is empty; otherwise it returns the total (TextBox1) and
    ''' the R value (TextBox5) to 数据录入 and closes.
    ''' </summary>
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("未进行评分！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
        Else
            数据录入.TextBox4.Text = TextBox1.Text
            数据录入.TextBox5.Text = TextBox5.Text
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Subtracts the three Glasgow values from 15, so a full 4 + 5 + 6 adds nothing. When all three
    ''' are 0 (nothing chosen), the 15 is removed too, so an untouched Glasgow section counts 0
    ''' rather than 15. Example: T band 1, P band 2, everything else 0, Glasgow 15 gives APS 3.
    ''' </summary>
    Private Sub Sumaps()
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        If GCS1 = 0 And GCS2 = 0 And GCS3 = 0 Then
            ApsTB.Text = APS - 15
        Else : ApsTB.Text = APS
        End If
    End Sub
    ''' <summary>
    ''' VB's And binds tighter than Or, so each condition reads as a set of ranges. Temperature
    ''' scores 0 for 36 to 38.4, 1 for 34 to 35.9 or 38.5 to 38.9, 2 for 32 to 33.9, 3 for 30 to
    ''' 31.9 or 39 to 40.9, and 4 for any other value. Empty text scores 0; e.g. 39.5 scores 3.
    ''' </summary>
    Private Sub TTB_TextChanged(sender As Object, e As EventArgs) Handles TTB.TextChanged
        T = Val(TTB.Text)
        If T >= 36 And T <= 38.4 Or TTB.Text = "" Then
            T = 0
        ElseIf T >= 34 And T <= 35.9 Or T >= 38.5 And T <= 38.9 Then
            T = 1
        ElseIf T >= 32 And T <= 33.9 Then
            T = 2
        ElseIf T >= 30 And T <= 31.9 Or T >= 39 And T <= 40.9 Then
            T = 3
        Else : T = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Both pressure boxes share this handler, so a change to either recomputes mean pressure as
    ''' (SBP + 2 × DBP) / 3.
    ''' </summary>
    Private Sub SbpTB_TextChanged(sender As Object, e As EventArgs) Handles SbpTB.TextChanged, DbpTB.TextChanged
        SBP = Val(SbpTB.Text)
        DBP = Val(DbpTB.Text)
        MAP = (SBP + (DBP * 2)) / 3
        ' Averages the value rounded to two places after nudging it up and down by 0.01. For
        ' 120/80: 93.333 gives (93.34 + 93.32) / 2 = 93.33.
        MAP = (Math.Round((MAP + 0.01), 2) + Math.Round((MAP - 0.01), 2)) / 2
        ' Setting MapTB fires MapTB_TextChanged, which replaces MAP with its band and calls
        ' Sumaps; this handler makes no call to Sumaps itself.
        MapTB.Text = MAP
    End Sub
    ''' <summary>
    ''' MAP scores 0 from 70 to below 110, 2 from 50 to below 70 or 110 to below 130, 3 from 130 to
    ''' below 160, and 4 otherwise; e.g. 93.33 scores 0. The box can also be typed into directly.
    ''' </summary>
    Private Sub MapTB_TextChanged(sender As Object, e As EventArgs) Handles MapTB.TextChanged
        MAP = Val(MapTB.Text)
        If MAP >= 70 And MAP < 110 Or MapTB.Text = "" Then
            MAP = 0
        ElseIf MAP >= 50 And MAP < 70 Or MAP >= 110 And MAP < 130 Then
            MAP = 2
        ElseIf MAP >= 130 And MAP < 160 Then
            MAP = 3
        Else : MAP = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Heart rate scores 0 for 70 to 109, 2 for 55 to 69 or 110 to 139, 3 for 40 to 54 or 140 to
    ''' 179, and 4 otherwise; e.g. 120 scores 2.
    ''' </summary>
    Private Sub PTB_TextChanged(sender As Object, e As EventArgs) Handles PTB.TextChanged
        P = Val(PTB.Text)
        If P >= 70 And P <= 109 Or PTB.Text = "" Then
            P = 0
        ElseIf P >= 55 And P <= 69 Or P >= 110 And P <= 139 Then
            P = 2
        ElseIf P >= 40 And P <= 54 Or P >= 140 And P <= 179 Then
            P = 3
        Else : P = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Respiratory rate scores 0 for 12 to 24, 1 for 25 to 34 or 10 to 11, 2 for 6 to 9, 3 for 35
    ''' to 49, and 4 otherwise; e.g. 8 scores 2.
    ''' </summary>
    Private Sub RTB_TextChanged(sender As Object, e As EventArgs) Handles RTB.TextChanged
        R = Val(RTB.Text)
        If R >= 12 And R <= 24 Or RTB.Text = "" Then
            R = 0
        ElseIf R >= 25 And R <= 34 Or R >= 10 And R <= 11 Then
            R = 1
        ElseIf R >= 6 And R <= 9 Then
            R = 2
        ElseIf R >= 35 And R <= 49 Then
            R = 3
        Else : R = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Any pH that is not negative (empty counts as 0) empties Hco3TB, and Hco3TB's handler does
    ''' the same to PhTB, so the two boxes clear each other. pH scores 0 from 7.33 to below 7.5, 1
    ''' below 7.6, 2 from 7.25 to below 7.33, 3 from 7.15 to below 7.25 or 7.6 to below 7.7, and 4
    ''' otherwise; e.g. 7.28 scores 2.
    ''' </summary>
    Private Sub PhTB_TextChanged(sender As Object, e As EventArgs) Handles PhTB.TextChanged
        PH = Val(PhTB.Text)
        If PH >= 0 Then
            Hco3TB.Text = ""
        End If
        If PH >= 7.33 And PH < 7.5 Or PhTB.Text = "" Then '参数计算
            PH = 0
        ElseIf PH >= 7.5 And PH < 7.6 Then
            PH = 1
        ElseIf PH >= 7.25 And PH < 7.33 Then
            PH = 2
        ElseIf PH >= 7.15 And PH < 7.25 Or PH >= 7.6 And PH < 7.7 Then
            PH = 3
        Else : PH = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' HCO3 scores 0 from 22 to below 32, 1 from 32 to below 41, 2 from 18 to below 22, 3 from 15
    ''' to below 18 or 41 to below 52, and 4 otherwise.
    ''' </summary>
    Private Sub Hco3TB_TextChanged(sender As Object, e As EventArgs) Handles Hco3TB.TextChanged
        HCO3 = Val(Hco3TB.Text)
        If HCO3 >= 0 Then
            PhTB.Text = ""
        End If
        If HCO3 >= 22 And HCO3 < 32 Or Hco3TB.Text = "" Then '参数计算
            HCO3 = 0
        ElseIf HCO3 >= 32 And HCO3 < 41 Then
            HCO3 = 1
        ElseIf HCO3 >= 18 And HCO3 < 22 Then
            HCO3 = 2
        ElseIf HCO3 >= 15 And HCO3 < 18 Or HCO3 >= 41 And HCO3 < 52 Then
            HCO3 = 3
        Else : HCO3 = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Any entry empties Do2TB, mirroring Do2TB's handler. PaO2 scores 0 above 70, 1 for 61 to 70,
    ''' 3 from 55 to below 61, and 4 below 55; no branch gives 2.
    ''' </summary>
    Private Sub Pao2TB_TextChanged(sender As Object, e As EventArgs) Handles Pao2TB.TextChanged
        PaO2 = Val(Pao2TB.Text)
        If PaO2 >= 0 Then
            Do2TB.Text = ""
        End If
        If PaO2 > 70 Or Pao2TB.Text = "" Then  '参数计算
            PaO2 = 0
        ElseIf PaO2 >= 61 And PaO2 <= 70 Then
            PaO2 = 1
        ElseIf PaO2 >= 55 And PaO2 < 61 Then
            PaO2 = 3
        Else : PaO2 = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Any entry empties Pao2TB. DO2 scores 0 below 200, 2 from 200 to below 350, 3 from 350 to
    ''' below 500, and 4 from 500 up; e.g. 400 scores 3.
    ''' </summary>
    Private Sub Do2TB_TextChanged(sender As Object, e As EventArgs) Handles Do2TB.TextChanged
        DO2 = Val(Do2TB.Text)
        If DO2 >= 0 Then
            Pao2TB.Text = ""
        End If
        If DO2 < 200 Or Do2TB.Text = "" Then
            DO2 = 0
        ElseIf DO2 >= 200 And DO2 < 350 Then
            DO2 = 2
        ElseIf DO2 >= 350 And DO2 < 500 Then
            DO2 = 3
        Else : DO2 = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Sodium scores 0 from 130 to below 150, 1 below 155, 2 from 155 to below 160 or 120 to below
    ''' 130, 3 from 160 to below 180 or 111 to below 120, and 4 otherwise.
    ''' </summary>
    Private Sub NaTB_TextChanged(sender As Object, e As EventArgs) Handles NaTB.TextChanged
        Na = Val(NaTB.Text)
        If Na >= 130 And Na < 150 Or NaTB.Text = "" Then
            Na = 0
        ElseIf Na >= 150 And Na < 155 Then
            Na = 1
        ElseIf Na >= 155 And Na < 160 Or Na >= 120 And Na < 130 Then
            Na = 2
        ElseIf Na >= 160 And Na < 180 Or Na >= 111 And Na < 120 Then
            Na = 3
        Else : Na = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Potassium scores 0 from 3.5 to below 5.5, 1 from 3 to below 3.5 or 5.5 to below 6, 2 from
    ''' 2.5 to below 3, 3 from 6 to below 7, and 4 otherwise.
    ''' </summary>
    Private Sub KTB_TextChanged(sender As Object, e As EventArgs) Handles KTB.TextChanged
        K = Val(KTB.Text)
        If K >= 3.5 And K < 5.5 Or KTB.Text = "" Then
            K = 0
        ElseIf K >= 3 And K < 3.5 Or K >= 5.5 And K < 6 Then
            K = 1
        ElseIf K >= 2.5 And K < 3 Then
            K = 2
        ElseIf K >= 6 And K < 7 Then
            K = 3
        Else : K = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Any entry that is not negative enables ArfCB. Creatinine scores 0 from 53 to below 128, 2
    ''' below 53 or from 128 to below 172, 3 from 172 to below 305, and 4 otherwise. Both branches
    ''' band alike, and the ARF branch then doubles the result; e.g. 200 scores 3, or 6 with ARF
    ''' ticked.
    ''' </summary>
    Private Sub CrTB_TextChanged(sender As Object, e As EventArgs) Handles CrTB.TextChanged
        Cr = Val(CrTB.Text)
        If Cr >= 0 Then
            ArfCB.Enabled = True
        End If
        If ArfCB.Checked = True Then
            If Cr >= 53 And Cr < 128 Or CrTB.Text = "" Then
                Cr = 0
            ElseIf Cr < 53 Or Cr >= 128 And Cr < 172 Then
                Cr = 2
            ElseIf Cr >= 172 And Cr < 305 Then
                Cr = 3
            Else : Cr = 4
            End If
            Cr = Cr * 2
        ElseIf ArfCB.Checked = False Then
            If Cr >= 53 And Cr < 128 Or CrTB.Text = "" Then
                Cr = 0
            ElseIf Cr < 53 Or Cr >= 128 And Cr < 172 Then
                Cr = 2
            ElseIf Cr >= 172 And Cr < 305 Then
                Cr = 3
            Else : Cr = 4
            End If
        End If
        Sumaps()
    End Sub

    ''' <summary>
    ''' Rescales the stored creatinine band without rereading CrTB: doubles it when ticked and
    ''' halves it when cleared, e.g. 3 becomes 6 and back to 3. DyButton_Click relies on the doubled
    ''' value when ARF is ticked.
    ''' </summary>
    Private Sub ArfCB_CheckedChanged(sender As Object, e As EventArgs) Handles ArfCB.CheckedChanged
        If ArfCB.Checked = True Then
            Cr = Cr * 2
        Else
            Cr = Cr / 2
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' White count scores 0 from 3 to below 15, 1 from 15 to below 20, 2 from 20 to below 40 or 1
    ''' to below 3, and 4 otherwise; no branch gives 3.
    ''' </summary>
    Private Sub WbcTB_TextChanged(sender As Object, e As EventArgs) Handles WbcTB.TextChanged
        WBC = Val(WbcTB.Text)
        If WBC >= 3 And WBC < 15 Or WbcTB.Text = "" Then
            WBC = 0
        ElseIf WBC >= 15 And WBC < 20 Then
            WBC = 1
        ElseIf WBC >= 20 And WBC < 40 Or WBC >= 1 And WBC < 3 Then
            WBC = 2
        Else : WBC = 4
        End If
        Sumaps()
    End Sub
    ''' <summary>
    ''' Haematocrit scores 0 from 30 to below 46, 1 from 46 to below 50, 2 from 20 to below 30 or 50
    ''' to below 60, and 4 otherwise.
    ''' </summary>
    Private Sub HctTB_TextChanged(sender As Object, e As EventArgs) Handles HCTTB.TextChanged
        HCT = Val(HCTTB.Text)
        If HCT >= 30 And HCT < 46 Or HCTTB.Text = "" Then
            HCT = 0
        ElseIf HCT >= 46 And HCT < 50 Then
            HCT = 1
        ElseIf HCT >= 20 And HCT < 30 Or HCT >= 50 And HCT < 60 Then
            HCT = 2
        Else : HCT = 4
        End If
        Sumaps()
    End Sub
#End Region

    ''' <summary>
    ''' The first list item counts 1. A cleared selection (index -1) gives 0 and, through CStr of
    ''' Nothing, empty text. APS is recomputed inline with Sumaps' formula but without its all-zero
    ''' adjustment.
    ''' </summary>
    Private Sub GCS1ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS1ComboBox.SelectedIndexChanged
        GCS1 = GCS1ComboBox.SelectedIndex + 1
        GCSE = CStr(GCS1ComboBox.SelectedItem)
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub

    ''' <summary>
    ''' Same as the eye handler, for the verbal response.
    ''' </summary>
    Private Sub GCS2ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS2ComboBox.SelectedIndexChanged
        GCS2 = GCS2ComboBox.SelectedIndex + 1
        GCSV = CStr(GCS2ComboBox.SelectedItem)
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub

    ''' <summary>
    ''' Same as the eye handler, for the motor response.
    ''' </summary>
    Private Sub GCS3ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS3ComboBox.SelectedIndexChanged
        GCS3 = GCS3ComboBox.SelectedIndex + 1
        GCSM = CStr(GCS3ComboBox.SelectedItem)
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub
    ''' <summary>
    ''' All five disease boxes share this handler. Any tick enables the Ss1CB/Ss2CB pair and sets
    ''' chronic points to 2 when Ss1CB is ticked and 5 otherwise. Clearing all five unticks and
    ''' disables the pair and sets 0.
    ''' </summary>
    Private Sub Mxb1CB_CheckedChanged(sender As Object, e As EventArgs) Handles Mxb1CB.CheckedChanged, Mxb2CB.CheckedChanged, Mxb3CB.CheckedChanged, Mxb4CB.CheckedChanged, Mxb5CB.CheckedChanged
        If Mxb1CB.Checked = True Or Mxb2CB.Checked = True Or Mxb3CB.Checked = True Or Mxb4CB.Checked = True Or Mxb5CB.Checked = True Then
            If Ss1CB.Enabled = False And Ss2CB.Enabled = False Then
                Ss1CB.Enabled = True
                Ss2CB.Enabled = True
            End If
            If Ss1CB.Checked = True Then
                ChsTB.Text = 2
            Else : ChsTB.Text = 5
            End If
        Else
            ' Unticking fires Ss1CB_CheckedChanged, which writes 5 and re-enables the pair, so the
            ' disabling and the 0 below must come after it to win.
            Ss1CB.Checked = False
            Ss2CB.Checked = False
            Ss1CB.Enabled = False
            Ss2CB.Enabled = False
            ChsTB.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' The pair excludes each other by disabling: ticking one disables the other. Ss1CB ticked
    ''' gives 2 chronic points, and anything else gives 5, including neither ticked.
    ''' </summary>
    Private Sub Ss1CB_CheckedChanged(sender As Object, e As EventArgs) Handles Ss1CB.CheckedChanged, Ss2CB.CheckedChanged
        If Ss1CB.Checked = True Then
            Ss2CB.Enabled = False
            ChsTB.Text = 2
        Else
            Ss2CB.Enabled = True
            ChsTB.Text = 5
        End If
        If Ss2CB.Checked = True Then
            Ss1CB.Enabled = False
        Else
            Ss1CB.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Total = age points + APS + chronic points, with Val reading an empty chronic box as 0; e.g.
    ''' 3 + 12 + 5 = 20. An empty chronic box is then shown as 0.
    ''' </summary>
    Private Sub PfButton_Click(sender As Object, e As EventArgs) Handles PfButton.Click
        If NlfTB.Text = "" Or ApsTB.Text = "" Then
            MsgBox("请输入年龄 或/且 行APS评分", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
            Exit Sub
        Else
            TextBox1.Text = Val(NlfTB.Text) + Val(ApsTB.Text) + Val(ChsTB.Text)
            If ChsTB.Text = "" Then
                ChsTB.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The R-value form opens only once TextBox1 holds a total.
    ''' </summary>
    Private Sub RButton_Click(sender As Object, e As EventArgs) Handles RButton.Click
        If TextBox1.Text <> "" Then
            APACHE评分2.Show()
        Else
            MsgBox("请先进行评分", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
        End If
    End Sub
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        APACHE_II评分查询.Show()
    End Sub
    ''' <summary>
    ''' One filter serves the numeric boxes and TextBox1. Digits and backspace pass, and a decimal
    ''' point passes only if the box has none yet. A minus passes only into an empty box, so it can
    ''' only lead; Val reads a lone "-" as 0.
    ''' </summary>
    Private Sub NlTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PhTB.KeyPress, TTB.KeyPress, Hco3TB.KeyPress, HCTTB.KeyPress, WbcTB.KeyPress, Pao2TB.KeyPress, DbpTB.KeyPress, TextBox1.KeyPress, RTB.KeyPress, CrTB.KeyPress, SbpTB.KeyPress, PTB.KeyPress, NaTB.KeyPress, Do2TB.KeyPress, KTB.KeyPress, NlTB.KeyPress

        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = "." Or e.KeyChar = ControlChars.Back Then
            If e.KeyChar = "." And InStr(DirectCast(sender, System.Windows.Forms.TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = "-" And DirectCast(sender, System.Windows.Forms.TextBox).Text = "" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' Saving needs both name and hospital number, and the R value in TextBox2.
        If XmTB.Text = "" Or ZyhTB.Text = "" Then
            MsgBox("请输入姓名、住院号!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
            Exit Sub
        ElseIf TextBox2.Text = "" Then
            MsgBox("请先进行评分及R值计算，否则无法保存/更新!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
            Exit Sub
        Else
            ' The button caption picks the action: "保存" inserts through Yanzheng, and any other
            ' caption updates through GX.
            If BcButton.Text = "保存" Then
                Yanzheng(ZyhTB.Text)
            Else
                GX()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns each checkbox into a "是" or empty flag. Returns False without writing when any row
    ''' already has this hospital number; otherwise it inserts one row and returns whether
    ''' DBOperation2 returned a table.
    ''' </summary>
    Public Function Yanzheng(ByVal str As String) As Boolean

        If ArfCB.Checked = True Then
            ARF = "是"
        Else : ARF = ""
        End If
        If Mxb1CB.Checked = True Then
            mxb1 = "是"
        Else : mxb1 = ""
        End If
        If Mxb2CB.Checked = True Then
            mxb2 = "是"
        Else : mxb2 = ""
        End If
        If Mxb3CB.Checked = True Then
            mxb3 = "是"
        Else : mxb3 = ""
        End If
        If Mxb4CB.Checked = True Then
            mxb4 = "是"
        Else : mxb4 = ""
        End If
        If Mxb5CB.Checked = True Then
            mxb5 = "是"
        Else : mxb5 = ""
        End If
        If Ss1CB.Checked = True Then
            ss1 = "是"
        Else : ss1 = ""
        End If
        If Ss2CB.Checked = True Then
            ss2 = "是"
        Else : ss2 = ""
        End If

        Dim dt As DataTable
        Dim sql As String
        ' A repeated hospital number is rejected, not overwritten, so each saved assessment has a
        ' distinct 住院号.
        dt = DBOperation2.DBOperate("SELECT * FROM APACHE评分 WHERE 住院号='" & SqlText(str) & "'")
        If dt.Rows.Count >= 1 Then
            MsgBox("你输入的住院号已经存在，如果该患者多次住院，建议住院号后+02标示为第2次住院", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
            Return False
        Else
            ' Columns and VALUES match by position (38 each), so both lists must change together.
            ' Raw typed readings are stored, not bands; R值 takes TextBox5 and the date is written
            ' as yyyy/MM/dd. The fixed flag strings are inserted without SqlText.
            sql = "INSERT INTO APACHE评分(姓名,住院号,年龄,床号,评估日期,年龄分,APS分,CHS分,
评分,R值,T,SBP,DBP,MAP,P,R,PH,HCO3,PAO2,DO2,Na,K,Cr,ARF,WBC,HCT,睁眼反应,语言反应,肢体动作,
严重心血管系统疾病,严重呼吸系统疾病,严重肝脏疾病,严重肾脏疾病,严重免疫功能障碍,
择期手术后,未行手术或择期手术后,是否手术患者,选择的疾病) VALUES('" & _
                SqlText(XmTB.Text) & "','" & SqlText(str) & "',
'" & SqlText(NlTB.Text) & "','" & SqlText(ChTB.Text) & "','" & DateTimePicker1.Value.ToString("yyyy/MM/dd") & "', '" & SqlText(NlfTB.Text) & "','" & SqlText(ApsTB.Text) & "','" & SqlText(ChsTB.Text) & "',
'" & SqlText(TextBox1.Text) & "','" & SqlText(TextBox5.Text) & "','" & SqlText(TTB.Text) & "','" & SqlText(SbpTB.Text) & "','" & SqlText(DbpTB.Text) & "','" & SqlText(MapTB.Text) & "',
'" & SqlText(PTB.Text) & "','" & SqlText(RTB.Text) & "','" & SqlText(PhTB.Text) & "','" & SqlText(Hco3TB.Text) & "','" & SqlText(Pao2TB.Text) & "','" & SqlText(Do2TB.Text) & "','" & SqlText(NaTB.Text) & "','" & SqlText(KTB.Text) & "','" & SqlText(CrTB.Text) & "','" & ARF & "',
'" & SqlText(WbcTB.Text) & "','" & SqlText(HCTTB.Text) & "','" & SqlText(GCSE) & "','" & SqlText(GCSV) & "','" & SqlText(GCSM) & "',
'" & mxb1 & "','" & mxb2 & "','" & mxb3 & "','" & mxb4 & "','" & mxb5 & "','" & ss1 & "','" & ss2 & "','" & SqlText(TextBox3.Text) & "','" & SqlText(TextBox4.Text) & "')"
        End If
        ' Only an assessment that the insert stored is reported saved and returns True.
        Dim saved As Boolean = DBOperation2.DBOperate(sql) IsNot Nothing
        MsgBox(If(saved, "保存成功", "保存失败"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
        Return saved

    End Function
    ''' <summary>
    ''' Updates the row with this hospital number from the same fields as Yanzheng. Because 住院号 is
    ''' both set and matched from ZyhTB, an update cannot change the key. It then empties the form
    ''' for the next patient and refreshes the query form.
    ''' </summary>
    Private Sub GX()
        If ArfCB.Checked = True Then
            ARF = "是"
        Else : ARF = ""
        End If
        If Mxb1CB.Checked = True Then
            mxb1 = "是"
        Else : mxb1 = ""
        End If
        If Mxb2CB.Checked = True Then
            mxb2 = "是"
        Else : mxb2 = ""
        End If
        If Mxb3CB.Checked = True Then
            mxb3 = "是"
        Else : mxb3 = ""
        End If
        If Mxb4CB.Checked = True Then
            mxb4 = "是"
        Else : mxb4 = ""
        End If
        If Mxb5CB.Checked = True Then
            mxb5 = "是"
        Else : mxb5 = ""
        End If
        If Ss1CB.Checked = True Then
            ss1 = "是"
        Else : ss1 = ""
        End If
        If Ss2CB.Checked = True Then
            ss2 = "是"
        Else : ss2 = ""
        End If
        Dim sql As String
        sql = "UPDATE APACHE评分 SET 姓名='" & SqlText(XmTB.Text) & "',住院号='" & SqlText(ZyhTB.Text) & "',年龄 ='" & SqlText(NlTB.Text) & "',床号 ='" & SqlText(ChTB.Text) & "',评估日期 ='" & DateTimePicker1.Value.ToString("yyyy/MM/dd") & "',
年龄分 ='" & SqlText(NlfTB.Text) & "',APS分 ='" & SqlText(ApsTB.Text) & "',CHS分='" & SqlText(ChsTB.Text) & "',评分 ='" & SqlText(TextBox1.Text) & "',R值 ='" & SqlText(TextBox5.Text) & "',
T ='" & SqlText(TTB.Text) & "',SBP ='" & SqlText(SbpTB.Text) & "',DBP='" & SqlText(DbpTB.Text) & "',MAP ='" & SqlText(MapTB.Text) & "',P='" & SqlText(PTB.Text) & "',R ='" & SqlText(RTB.Text) & "',
PH ='" & SqlText(PhTB.Text) & "',HCO3 ='" & SqlText(Hco3TB.Text) & "',PAO2 ='" & SqlText(Pao2TB.Text) & "',DO2 ='" & SqlText(Do2TB.Text) & "',Na ='" & SqlText(NaTB.Text) & "',K ='" & SqlText(KTB.Text) & "',Cr ='" & SqlText(CrTB.Text) & "',ARF ='" & ARF & "',
WBC ='" & SqlText(WbcTB.Text) & "',HCT ='" & SqlText(HCTTB.Text) & "',睁眼反应 ='" & SqlText(GCSE) & "',语言反应 ='" & SqlText(GCSV) & "',肢体动作 ='" & SqlText(GCSM) & "',
严重心血管系统疾病 ='" & mxb1 & "',严重呼吸系统疾病 ='" & mxb2 & "',严重肝脏疾病 ='" & mxb3 & "',严重肾脏疾病 ='" & mxb4 & "',严重免疫功能障碍 ='" & mxb5 & "',
择期手术后 ='" & ss1 & "',未行手术或择期手术后 ='" & ss2 & "',是否手术患者='" & SqlText(TextBox3.Text) & "',选择的疾病 ='" & SqlText(TextBox4.Text) & "' WHERE 住院号='" & SqlText(ZyhTB.Text) & "'"
        MsgBox(If(DBOperation2.DBOperate(sql) IsNot Nothing, "更新成功", "更新失败"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "消息框")
        ' Emptying each box fires its TextChanged handler, which resets that band field to 0 and
        ' recomputes APS, so the fields follow the boxes.
        XmTB.Text = ""
        ZyhTB.Text = ""
        NlTB.Text = ""
        ChTB.Text = ""
        DateTimePicker1.Value = Now
        NlfTB.Text = ""
        ApsTB.Text = ""
        ChsTB.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TTB.Text = ""
        SbpTB.Text = ""
        DbpTB.Text = ""
        ' MapTB is emptied after the pressure boxes, because emptying them writes a computed 0
        ' into MapTB, which on its own would band as 4.
        MapTB.Text = ""
        PTB.Text = ""
        RTB.Text = ""
        PhTB.Text = ""
        Hco3TB.Text = ""
        Pao2TB.Text = ""
        Do2TB.Text = ""
        NaTB.Text = ""
        KTB.Text = ""
        CrTB.Text = ""
        ' CrTB is emptied first, so the halving in ArfCB_CheckedChanged acts on a band of 0.
        ArfCB.Enabled = False
        ArfCB.Checked = False

        WbcTB.Text = ""
        HCTTB.Text = ""
        GCS1ComboBox.SelectedItem = ""
        GCS2ComboBox.SelectedItem = ""
        GCS3ComboBox.SelectedItem = ""

        Mxb1CB.Checked = False
        Mxb2CB.Checked = False
        Mxb3CB.Checked = False
        Mxb4CB.Checked = False
        Mxb5CB.Checked = False
        Ss1CB.Checked = False
        Ss1CB.Enabled = False
        Ss2CB.Checked = False
        Ss2CB.Enabled = False
        ' Rebinding the query form's grid makes the updated row appear there.
        APACHE_II评分查询.Show()
        APACHE_II评分查询.DataGridView1.DataSource = APACHE_II评分查询.LoadClass()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Doubles each single quote so typed text stays inside the '...' literals the SQL strings
    ''' build, e.g. a'b becomes a''b; Nothing becomes empty text.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        If s Is Nothing Then
            Return ""
        End If
        Return s.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Stops when no printer is installed; otherwise it fills the startup template and opens a
    ''' modal print preview. Each reading goes in column C and its band in column D. D is blanked
    ''' for an empty box, because the band field would hold 0 and print as a score.
    ''' </summary>
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count <= 0 Then
            MsgBox("当前系统未安装打印，无法使用打印功能", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End If

        Dim worksheet = Grid.CurrentWorksheet
        worksheet.SetCellData(New CellPosition("A1"), YyTB.Text)
        worksheet.SetCellData(New CellPosition("B3"), XmTB.Text)
        worksheet.SetCellData(New CellPosition("E3"), ZyhTB.Text)
        worksheet.SetCellData(New CellPosition("G3"), NlTB.Text + "岁")
        worksheet.SetCellData(New CellPosition("I3"), ChTB.Text)

        worksheet.SetCellData(New CellPosition("C6"), TTB.Text)
        If TTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D6"), "")
        Else : worksheet.SetCellData(New CellPosition("D6"), T)
        End If

        worksheet.SetCellData(New CellPosition("C7"), MapTB.Text)
        If MapTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D7"), "")
        Else : worksheet.SetCellData(New CellPosition("D7"), MAP)
        End If
        worksheet.SetCellData(New CellPosition("C8"), PTB.Text)
        If PTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D8"), "")
        Else : worksheet.SetCellData(New CellPosition("D8"), P)
        End If
        worksheet.SetCellData(New CellPosition("C9"), RTB.Text)
        If RTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D9"), "")
        Else : worksheet.SetCellData(New CellPosition("D9"), R)
        End If
        worksheet.SetCellData(New CellPosition("C10"), PhTB.Text)
        If PhTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D10"), "")
        Else : worksheet.SetCellData(New CellPosition("D10"), PH)
        End If
        worksheet.SetCellData(New CellPosition("C11"), Hco3TB.Text)
        If Hco3TB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D11"), "")
        Else : worksheet.SetCellData(New CellPosition("D11"), HCO3)
        End If
        worksheet.SetCellData(New CellPosition("C12"), Pao2TB.Text)
        If Pao2TB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D12"), "")
        Else : worksheet.SetCellData(New CellPosition("D12"), PaO2)
        End If
        worksheet.SetCellData(New CellPosition("C13"), Do2TB.Text)
        If Do2TB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D13"), "")
        Else : worksheet.SetCellData(New CellPosition("D13"), DO2)
        End If
        worksheet.SetCellData(New CellPosition("C14"), NaTB.Text)
        If NaTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D14"), "")
        Else : worksheet.SetCellData(New CellPosition("D14"), Na)
        End If
        worksheet.SetCellData(New CellPosition("C15"), KTB.Text)
        If KTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D15"), "")
        Else : worksheet.SetCellData(New CellPosition("D15"), K)
        End If
        worksheet.SetCellData(New CellPosition("C16"), CrTB.Text)
        ' With ARF ticked the stored creatinine value is the doubled band, so half of it prints as
        ' the creatinine points and half again on the ARF row, e.g. stored 6 prints 3 and 3.
        If ArfCB.Checked = True Then
            worksheet.SetCellData(New CellPosition("D16"), Cr / 2)
            worksheet.SetCellData(New CellPosition("C17"), ArfCB.Text)
            worksheet.SetCellData(New CellPosition("D17"), Cr / 2)
        Else
            If CrTB.Text = "" Then
                worksheet.SetCellData(New CellPosition("D16"), "")
            Else : worksheet.SetCellData(New CellPosition("D16"), Cr)
            End If
            worksheet.SetCellData(New CellPosition("C17"), "")
            worksheet.SetCellData(New CellPosition("D17"), "")
        End If
        worksheet.SetCellData(New CellPosition("C18"), WbcTB.Text)
        If WbcTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D18"), "")
        Else : worksheet.SetCellData(New CellPosition("D18"), WBC)
        End If
        worksheet.SetCellData(New CellPosition("C19"), HCTTB.Text)
        If HCTTB.Text = "" Then
            worksheet.SetCellData(New CellPosition("D19"), "")
        Else : worksheet.SetCellData(New CellPosition("D19"), HCT)
        End If
        worksheet.SetCellData(New CellPosition("C20"), GCSE)
        worksheet.SetCellData(New CellPosition("C21"), GCSV)
        worksheet.SetCellData(New CellPosition("C22"), GCSM)
        ' Empty item text means no selection, so the index-derived value is left off the sheet.
        If GCSE = "" Then
            worksheet.SetCellData(New CellPosition("D20"), "")
        Else : worksheet.SetCellData(New CellPosition("D20"), GCS1)
        End If
        If GCSV = "" Then
            worksheet.SetCellData(New CellPosition("D21"), "")
        Else : worksheet.SetCellData(New CellPosition("D21"), GCS2)
        End If
        If GCSM = "" Then
            worksheet.SetCellData(New CellPosition("D22"), "")
        Else : worksheet.SetCellData(New CellPosition("D22"), GCS3)
        End If

        worksheet.SetCellData(New CellPosition("F6"), NlTB.Text)
        worksheet.SetCellData(New CellPosition("G6"), NlfTB.Text)
        ' The sheet is shared by every print, so the labels of the patient printed last are cleared
        ' before the ticked ones are written.
        For Each label As String In {"F10", "F11", "F12", "F13", "F14", "F16", "F17"}
            worksheet.SetCellData(New CellPosition(label), "")
        Next
        If Mxb1CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F10"), Mxb1CB.Text)
        End If
        If Mxb2CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F11"), Mxb2CB.Text)
        End If
        If Mxb3CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F12"), Mxb3CB.Text)
        End If
        If Mxb4CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F13"), Mxb4CB.Text)
        End If
        If Mxb5CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F14"), Mxb5CB.Text)
        End If
        If Ss1CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F16"), Ss1CB.Text)
        End If
        If Ss2CB.Checked = True Then
            worksheet.SetCellData(New CellPosition("F17"), Ss2CB.Text)
        End If

        ' Chronic points appear both beside the disease labels and in the summary at C26.
        worksheet.SetCellData(New CellPosition("H10"), ChsTB.Text)

        worksheet.SetCellData(New CellPosition("F20"), TextBox3.Text)
        worksheet.SetCellData(New CellPosition("F21"), TextBox4.Text)

        ' Summary block: APS, age points, chronic points, total, R value and assessment date.
        worksheet.SetCellData(New CellPosition("C25"), ApsTB.Text)
        worksheet.SetCellData(New CellPosition("E25"), NlfTB.Text)
        worksheet.SetCellData(New CellPosition("C26"), ChsTB.Text)
        worksheet.SetCellData(New CellPosition("G25"), TextBox1.Text)
        worksheet.SetCellData(New CellPosition("G26"), TextBox2.Text)
        worksheet.SetCellData(New CellPosition("G28"), DateTimePicker1.Value.ToString("yyyy/MM/dd"))

        Dim session As PrintSession = worksheet.CreatePrintSession()
        Dim dialog As New PrintPreviewDialog()
        ' RangePosition(0, 0, 29, 29) starts at A1 and spans 29 rows and 29 columns, covering
        ' every cell written above, down to G28.
        worksheet.PrintableRange = New RangePosition(0, 0, 29, 29)
        dialog.Document = session.PrintDocument
        ' The preview window is 1024 by 1080 at 100% zoom.
        dialog.SetBounds(0, 0, 1024, 1080)
        dialog.PrintPreviewControl.Zoom = 1.0
        dialog.ShowDialog(Me)
    End Sub


End Class
