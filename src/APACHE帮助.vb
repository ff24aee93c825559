''' <summary>
''' The help window that APACHE_II评分查询's 帮助 button shows.
''' </summary>
Public Class APACHE帮助
    Inherits Form

    ''' <summary>
    ''' Multiline is needed for the vbCrLf breaks to show as separate lines, and ReadOnly lets the
    ''' user select and scroll the text but not change it.
    ''' </summary>
    Friend ReadOnly TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical,
        .Text = "APACHE II评分的使用：" & vbCrLf &
        "1. 在数据录入页面填写姓名、住院号后，在APACHE II评分框中按空格键进入评分页面，姓名、住院号和年龄随之带入。" & vbCrLf &
        "2. 逐项录入急性生理学指标、GCS和慢性病手术情况，未录入的项目计0分。" & vbCrLf &
        "3. 点击【评分】得出总分。" & vbCrLf &
        "4. 点击【R值】，选择患者的诊断类别，得出预计病死率R值。" & vbCrLf &
        "5. 点击【保存】保存本次评分；同一住院号只能保存一次。" & vbCrLf &
        "6. 点击【返回】，把总分和R值带回数据录入页面。" & vbCrLf &
        "7. 点击【查询】查看已保存的评分列表。" & vbCrLf & vbCrLf &
        "试用版本：查询、打印、修改、删除、导出到EXCEL、备份、恢复和导入不可使用，请购买后使用。"}

    Public Sub New()
        Text = "APACHE II评分帮助"
        Font = New Font("宋体", 10.0!)
        ClientSize = New Size(480, 300)
        StartPosition = FormStartPosition.CenterScreen
        ' The text box is the form's only control, and Dock Fill sizes it to the 480 by 300 client
        ' area.
        Controls.Add(TextBox1)
    End Sub
End Class
