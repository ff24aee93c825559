''' <summary>
''' 使用的药物: up to twelve drugs of the record in 数据录入's boxes ywN (name), ywNa (DDD value), ywNb
''' (total quantity) and ywNc (DDDs = total quantity / DDD value). 确定 also writes TextBox6 (the
''' number of drugs), TextBox7 (the sum of their DDDs) and TextBox9 (AUD, as rqxj computes it).
''' </summary>
Public Class 使用的药物
    Inherits 录入对话框

    Friend ReadOnly yw(11, 3) As TextBox
    Private ReadOnly Suffixes() As String = {"", "a", "b", "c"}

    Public Sub New()
        MyBase.New("使用的药物", 560, 500)
        Dim captions() As String = {"药物名称", "DDD值", "总数量", "DDDs"}
        For j = 0 To 3
            AddLabel(captions(j), 12 + j * 135, 12)
        Next
        For i = 0 To 11
            For j = 0 To 3
                yw(i, j) = New TextBox With {.Location = New Point(12 + j * 135, 36 + i * 34), .Width = 125, .ReadOnly = (j = 3)}
                Controls.Add(yw(i, j))
            Next
        Next
    End Sub

    Protected Overrides Iterator Function Pairs() As IEnumerable(Of (Mine As Control, Theirs As Control))
        For i = 0 To 11
            For j = 0 To 3
                Yield (yw(i, j), Find("yw" & i + 1 & Suffixes(j)))
            Next
        Next
    End Function

    Protected Overrides Sub Accept()
        Dim count As Integer = 0
        Dim DDDs As Double = 0
        For i = 0 To 11
            ' DDDs = total quantity / DDD value, e.g. 6 / 2 gives 3; without both numbers it is empty.
            yw(i, 3).Text = ""
            If IsNumeric(yw(i, 1).Text) AndAlso IsNumeric(yw(i, 2).Text) AndAlso Val(yw(i, 1).Text) <> 0 Then
                yw(i, 3).Text = Math.Round(Val(yw(i, 2).Text) / Val(yw(i, 1).Text), 2)
                DDDs += Val(yw(i, 3).Text)
            End If
            If yw(i, 0).Text <> "" Then count += 1
        Next
        数据录入.TextBox6.Text = count
        数据录入.TextBox7.Text = Math.Round(DDDs, 2)
        数据录入.TextBox9.Text = Format(数据录入.TextBox7.Text / 数据录入.TextBox80.Text * 100, "#.##")
    End Sub
End Class
