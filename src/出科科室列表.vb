''' <summary>
''' 出科科室列表 maintenance, the <科室名称维护> that 出科科室 points to: the table in a grid, with
''' boxes to add a department and its pinyin code, and the chosen row deleted.
''' </summary>
Public Class 出科科室列表
    Inherits Form

    ''' <summary>
    ''' AllowUserToAddRows is off so the grid shows no empty new row, and FullRowSelect with
    ''' ReadOnly makes a click pick a whole row, which DeleteButton_Click reads through CurrentRow.
    ''' </summary>
    Friend WithEvents DataGridView1 As New DataGridView With {.Location = New Point(12, 12), .Size = New Size(320, 330), .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(430, 12), .Width = 150}
    Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(430, 46), .Width = 150}
    Friend WithEvents AddButton As New Button With {.Text = "添加", .Location = New Point(350, 84), .Size = New Size(110, 30)}
    Friend WithEvents DeleteButton As New Button With {.Text = "删除选中", .Location = New Point(470, 84), .Size = New Size(110, 30)}

    Public Sub New()
        Text = "出科科室名称维护"
        Font = New Font("宋体", 10.0!)
        ClientSize = New Size(594, 354)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(New Label With {.Text = "出科科室：", .Location = New Point(350, 15), .AutoSize = True})
        Controls.Add(New Label With {.Text = "拼音简码：", .Location = New Point(350, 49), .AutoSize = True})
        Controls.AddRange({DataGridView1, TextBox1, TextBox2, AddButton, DeleteButton})
    End Sub

    ''' <summary>
    ''' Both buttons refresh the grid by rebinding it to a fresh query. Column 0 is 出科科室, which the
    ''' delete uses as its key.
    ''' </summary>
    Private Sub 出科科室列表_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = DBOperate("SELECT 出科科室,拼音简码 FROM 出科科室列表")
    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        If TextBox1.Text = "" Then
            MsgBox("请输入出科科室名称", vbExclamation, "消息框")
            Exit Sub
        End If
        ' Only the name is required, so an empty pinyin box is passed as an empty string. The
        ' values fill the ? placeholders, so unlike 出科科室.LoadClass1 this code does not double the
        ' quotes.
        DBOperate("INSERT INTO 出科科室列表(出科科室,拼音简码) VALUES(?,?)", TextBox1.Text, TextBox2.Text)
        TextBox1.Text = ""
        TextBox2.Text = ""
        出科科室列表_Load(sender, e)
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        If DataGridView1.CurrentRow IsNot Nothing Then
            ' The delete removes every row whose 出科科室 equals the selected name, so rows that share
            ' that name all go together.
            DBOperate("DELETE FROM 出科科室列表 WHERE 出科科室=?", DataGridView1.CurrentRow.Cells(0).Value)
            出科科室列表_Load(sender, e)
        End If
    End Sub
End Class
