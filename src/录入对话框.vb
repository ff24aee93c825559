''' <summary>
''' The dialogs that 数据录入 opens to fill the boxes it keeps beyond its visible area: each shows what
''' the boxes its controls stand for hold, writes its controls back into them on 确定 and leaves them
''' untouched on 取消.
''' </summary>
Public MustInherit Class 录入对话框
    Inherits Form

    Friend WithEvents Button1 As New Button With {.Text = "确定", .Size = New Size(85, 30)}
    Friend WithEvents Button2 As New Button With {.Text = "取消", .Size = New Size(85, 30)}

    Protected Sub New(ByVal caption As String, ByVal width As Integer, ByVal height As Integer)
        Text = caption
        Font = New Font("宋体", 10.0!)
        ClientSize = New Size(width, height)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        Button1.Location = New Point(width - 194, height - 42)
        Button2.Location = New Point(width - 97, height - 42)
        Controls.AddRange({Button1, Button2})
    End Sub

    ''' <summary>
    ''' Each control of the dialog with the box of 数据录入 that it stands for.
    ''' </summary>
    Protected MustOverride Function Pairs() As IEnumerable(Of (Mine As Control, Theirs As Control))

    ''' <summary>
    ''' Runs on 确定 before the controls are written back.
    ''' </summary>
    Protected Overridable Sub Accept()
    End Sub

    Protected Shared Function Find(ByVal name As String) As Control
        Return 数据录入.Controls.Find(name, True)(0)
    End Function

    Protected Sub AddLabel(ByVal text As String, ByVal x As Integer, ByVal y As Integer)
        Controls.Add(New Label With {.Text = text, .Location = New Point(x, y), .AutoSize = True})
    End Sub

    Private Sub 录入对话框_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each pair In Pairs()
            Copy(pair.Theirs, pair.Mine)
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Accept()
        For Each pair In Pairs()
            Copy(pair.Mine, pair.Theirs)
        Next
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Shared Sub Copy(ByVal source As Control, ByVal target As Control)
        If TypeOf source Is CheckBox Then
            DirectCast(target, CheckBox).Checked = DirectCast(source, CheckBox).Checked
        Else
            target.Text = source.Text
        End If
    End Sub
End Class
