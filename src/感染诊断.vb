''' <summary>
''' 感染诊断: up to six infection diagnoses of the record in 数据录入's boxes grzdN (the site), ygN (院感),
''' nyN (耐药) and wswNa…wswNe (the microbes), and the record's flags 院感, 耐药, VAP, CRBSI and CAUTI
''' (数据录入.CheckBox3–CheckBox7, which only this dialog sets). The sites and microbes that 查询 counts,
''' the captions of its labels grbw1L…grbw10L and zbj1L…zbj9L, are offered as choices; typed text is
''' kept as it is.
''' </summary>
Public Class 感染诊断
    Inherits 录入对话框

    Friend ReadOnly grzd(5), wsw(5, 4) As ComboBox
    Friend ReadOnly yg(5), ny(5), Flags(4) As CheckBox

    Public Sub New()
        MyBase.New("感染诊断", 864, 302)
        Dim sites() As String = Enumerable.Range(1, 10).Select(Function(n) 查询.Controls.Find("grbw" & n & "L", True)(0).Text).ToArray()
        Dim microbes() As String = Enumerable.Range(1, 9).Select(Function(n) 查询.Controls.Find("zbj" & n & "L", True)(0).Text).ToArray()
        AddLabel("诊断名称", 12, 12)
        AddLabel("院感 耐药", 172, 12)
        AddLabel("微生物", 272, 12)
        For i = 0 To 5
            Dim top As Integer = 36 + i * 34
            grzd(i) = New ComboBox With {.Location = New Point(12, top), .Width = 150}
            grzd(i).Items.AddRange(sites)
            yg(i) = New CheckBox With {.Location = New Point(180, top), .Width = 20}
            ny(i) = New CheckBox With {.Location = New Point(222, top), .Width = 20}
            Controls.AddRange({grzd(i), yg(i), ny(i)})
            For j = 0 To 4
                wsw(i, j) = New ComboBox With {.Location = New Point(272 + j * 116, top), .Width = 110}
                wsw(i, j).Items.AddRange(microbes)
                Controls.Add(wsw(i, j))
            Next
        Next
        Dim captions() As String = {"院感", "耐药", "VAP", "CRBSI", "CAUTI"}
        For k = 0 To 4
            Flags(k) = New CheckBox With {.Text = captions(k), .Location = New Point(12 + k * 90, 252), .AutoSize = True}
            Controls.Add(Flags(k))
        Next
    End Sub

    Protected Overrides Iterator Function Pairs() As IEnumerable(Of (Mine As Control, Theirs As Control))
        For i = 0 To 5
            Yield (grzd(i), Find("grzd" & i + 1))
            Yield (yg(i), Find("yg" & i + 1))
            Yield (ny(i), Find("ny" & i + 1))
            For j = 0 To 4
                Yield (wsw(i, j), Find("wsw" & i + 1 & "abcde"(j)))
            Next
        Next
        For k = 0 To 4
            Yield (Flags(k), Find("CheckBox" & k + 3))
        Next
    End Function
End Class
