''' <summary>
''' The admission-department picker: 出科科室's search and pick, over 入科科室列表 and into
''' 数据录入.ComboBox3. It has no maintenance button.
''' </summary>
Public Class 入科科室
    Inherits 出科科室

    Public Sub New()
        Name = "入科科室"
        Text = "入科科室名称"
        Button1.Visible = False
    End Sub

    Protected Overrides ReadOnly Property Target As ComboBox
        Get
            Return 数据录入.ComboBox3
        End Get
    End Property

    Protected Overrides Function LoadClass() As DataTable
        DataGridView1.ReadOnly = True
        Return DBOperate("SELECT 入科科室,拼音简码 FROM 入科科室列表")
    End Function

    Protected Overrides Function LoadClass1() As DataTable
        Dim Keyword As String = "%" & TextBox2.Text & "%"
        Return DBOperate("SELECT 入科科室,拼音简码 FROM 入科科室列表 WHERE 入科科室 LIKE ? OR 拼音简码 LIKE ?", Keyword, Keyword)
    End Function
End Class
