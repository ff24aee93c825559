''' <summary>
''' The main window. YyTB shows the registered hospital name; this program holds no registration, so
''' it stays empty and the trial limits of the other forms apply.
''' </summary>
Public Class Form1

    Private Sub SjlrButton_Click(sender As Object, e As EventArgs) Handles SjlrButton.Click
        数据录入.Show()
    End Sub

    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        查询.Show()
    End Sub

    Private Sub ApacheButton_Click(sender As Object, e As EventArgs) Handles ApacheButton.Click
        APACHE评分.Show()
    End Sub
End Class
