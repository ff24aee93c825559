''' <summary>
''' 感染性休克: the septic-shock bundles of the record, 3hBundle (数据录入.CheckBox11) with its steps
''' bundle1–bundle4 and 6hBundle (CheckBox12) with bundle5–bundle7, under the names of the columns they
''' are saved to.
''' </summary>
Public Class 感染性休克
    Inherits 录入对话框

    Friend ReadOnly Steps(8) As CheckBox
    Private ReadOnly Boxes() As String = {"CheckBox11", "bundle1", "bundle2", "bundle3", "bundle4", "CheckBox12", "bundle5", "bundle6", "bundle7"}

    Public Sub New()
        MyBase.New("感染性休克", 300, 340)
        Dim captions() As String = {"3hBundle", "测定乳酸浓度", "应用抗菌药物前留取血培养", "给予广谱抗菌药物", "给予晶体液进行复苏", "6hBundle", "重复测量乳酸水平", "给予升压药物进行复苏", "测量CVP和ScvO2"}
        For i = 0 To 8
            Dim indent As Integer = If(i = 0 OrElse i = 5, 12, 36)
            Steps(i) = New CheckBox With {.Text = captions(i), .Location = New Point(indent, 12 + i * 30), .AutoSize = True}
        Next
        Controls.AddRange(Steps)
    End Sub

    Protected Overrides Iterator Function Pairs() As IEnumerable(Of (Mine As Control, Theirs As Control))
        For i = 0 To 8
            Yield (Steps(i), Find(Boxes(i)))
        Next
    End Function
End Class
