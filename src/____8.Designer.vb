Partial Class 数据录入
    Inherits System.Windows.Forms.Form

End Class
