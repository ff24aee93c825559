''' <summary>
''' 患者诊断: up to twelve diagnoses of the record in 数据录入's boxes zd1…zd12. With one entered, 确定
''' sets 数据录入.Button2's caption to 已录诊断, without which the record is not saved.
''' </summary>
Public Class 患者诊断
    Inherits 录入对话框

    Friend ReadOnly zd(11) As TextBox

    Public Sub New()
        MyBase.New("患者诊断", 640, 290)
        For i = 0 To 11
            Dim x As Integer = 12 + (i \ 6) * 310
            Dim y As Integer = 12 + (i Mod 6) * 34
            AddLabel("诊断" & i + 1 & "：", x, y + 3)
            zd(i) = New TextBox With {.Location = New Point(x + 70, y), .Width = 230}
            Controls.Add(zd(i))
        Next
    End Sub

    Protected Overrides Iterator Function Pairs() As IEnumerable(Of (Mine As Control, Theirs As Control))
        For i = 0 To 11
            Yield (zd(i), Find("zd" & i + 1))
        Next
    End Function

    Protected Overrides Sub Accept()
        数据录入.Button2.Text = If(zd.Any(Function(box) box.Text <> ""), "已录诊断", "录入诊断")
    End Sub
End Class
