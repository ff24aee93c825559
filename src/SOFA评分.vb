''' <summary>
''' Builds a total from six rows of five radio buttons, each row worth 0 to 4, and passes that total
''' back to the 数据录入 form. Every CheckedChanged handler writes its fixed value into its row's
''' TextBox (TextBox1 to TextBox6) and then calls xj. xj adds the six boxes and shows the sum in
''' Label7. Button1 will not close the form until all six boxes hold a value, then copies Label7
''' into 数据录入.TextBox8, so the TextBoxes are the state shared by the handlers, the running sum and
''' the hand-off.
''' </summary>
Public Class SOFA评分

    ''' <summary>
    ''' Label7 starts blank and only fills once the first radio button changes.
    ''' </summary>
    Private Sub SOFA评分_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Label7.Text = ""
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A row's box stays empty until one of its buttons changes, so this check stops a partial
        ' score from being sent back, since Val would read the empty boxes as 0.
        If TextBox1.Text = "" Or TextBox2.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or TextBox6.Text = "" Then
            MsgBox("存在未评估的项目", MsgBoxStyle.Exclamation, "消息框")
        Else
            数据录入.TextBox8.Text = Label7.Text
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Val turns each box's text into a number and gives 0 for an empty box, so the sum updates
    ''' live while rows are still unset. For example, rows of 2, 1, 0, 3, 4 and 1 give 11, and with
    ''' only the first two set it shows 3. Six rows of 0 to 4 keep the total between 0 and 24.
    ''' </summary>
    Private Sub xj()
        Label7.Text = Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text) + Val(TextBox4.Text) + Val(TextBox5.Text) + Val(TextBox6.Text)
    End Sub

    ''' <summary>
    ''' The integer becomes the string "0" on assignment, and RadioButton1 to RadioButton5 map to 0
    ''' to 4 in order.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Text = 0
        xj()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        TextBox1.Text = 1
        xj()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        TextBox1.Text = 2
        xj()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        TextBox1.Text = 3
        xj()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        TextBox1.Text = 4
        xj()
    End Sub

    ''' <summary>
    ''' From here each button number follows one pattern: the tens digit plus one picks the box, and
    ''' the units digit minus one gives the value, so RadioButton11 writes 0 into TextBox2.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton11.CheckedChanged
        TextBox2.Text = 0
        xj()
    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton12.CheckedChanged
        TextBox2.Text = 1
        xj()
    End Sub

    Private Sub RadioButton13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton13.CheckedChanged
        TextBox2.Text = 2
        xj()
    End Sub

    Private Sub RadioButton14_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton14.CheckedChanged
        TextBox2.Text = 3
        xj()
    End Sub

    Private Sub RadioButton15_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton15.CheckedChanged
        TextBox2.Text = 4
        xj()
    End Sub

    Private Sub RadioButton21_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton21.CheckedChanged
        TextBox3.Text = 0
        xj()
    End Sub

    Private Sub RadioButton22_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton22.CheckedChanged
        TextBox3.Text = 1
        xj()
    End Sub

    Private Sub RadioButton23_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton23.CheckedChanged
        TextBox3.Text = 2
        xj()
    End Sub

    Private Sub RadioButton24_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton24.CheckedChanged
        TextBox3.Text = 3
        xj()
    End Sub

    Private Sub RadioButton25_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton25.CheckedChanged
        TextBox3.Text = 4
        xj()
    End Sub

    Private Sub RadioButton31_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton31.CheckedChanged
        TextBox4.Text = 0
        xj()
    End Sub

    Private Sub RadioButton32_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton32.CheckedChanged
        TextBox4.Text = 1
        xj()
    End Sub

    Private Sub RadioButton33_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton33.CheckedChanged
        TextBox4.Text = 2
        xj()
    End Sub

    Private Sub RadioButton34_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton34.CheckedChanged
        TextBox4.Text = 3
        xj()
    End Sub

    Private Sub RadioButton35_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton35.CheckedChanged
        TextBox4.Text = 4
        xj()
    End Sub

    Private Sub RadioButton41_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton41.CheckedChanged
        TextBox5.Text = 0
        xj()
    End Sub

    Private Sub RadioButton42_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton42.CheckedChanged
        TextBox5.Text = 1
        xj()
    End Sub

    Private Sub RadioButton43_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton43.CheckedChanged
        TextBox5.Text = 2
        xj()
    End Sub

    Private Sub RadioButton44_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton44.CheckedChanged
        TextBox5.Text = 3
        xj()
    End Sub

    Private Sub RadioButton45_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton45.CheckedChanged
        TextBox5.Text = 4
        xj()
    End Sub

    ''' <summary>
    ''' The last row feeds TextBox6, the sixth term used both by xj and by the Button1 completeness
    ''' check.
    ''' </summary>
    Private Sub RadioButton51_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton51.CheckedChanged
        TextBox6.Text = 0
        xj()
    End Sub

    Private Sub RadioButton52_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton52.CheckedChanged
        TextBox6.Text = 1
        xj()
    End Sub

    Private Sub RadioButton53_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton53.CheckedChanged
        TextBox6.Text = 2
        xj()
    End Sub

    Private Sub RadioButton54_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton54.CheckedChanged
        TextBox6.Text = 3
        xj()
    End Sub

    ''' <summary>
    ''' Like every handler, this one recalculates the whole total instead of adjusting it, so the
    ''' order in which rows are chosen does not change the result.
    ''' </summary>
    Private Sub RadioButton55_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton55.CheckedChanged
        TextBox6.Text = 4
        xj()
    End Sub


End Class
