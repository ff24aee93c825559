' Turns a score typed on the APACHE评分 form and one chosen radio button into a logistic
' probability, then writes the result back to that form. Each of RB1 to RB52 supplies a fixed term
' in patient1. The score in APACHE评分.TextBox1 is scaled by 0.146 and added, and RB30 to RB52 also
' add 0.603. The result goes to APACHE评分 as a number and a percentage, along with the group label
' and the chosen button's text, and this form then closes, so the score must already be entered
' there when Button1 is clicked.
Imports System.Math

Public Class APACHE评分2
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Object
        Dim B As Object
        Dim patient1 As Object

        ' Each checked button overwrites patient1, so if more than one is checked the last in this
        ' list wins; if none is checked, patient1 stays Nothing.
        If RB1.Checked = True Then
            patient1 = -2.108
        End If
        If RB2.Checked = True Then
            patient1 = -0.367
        End If
        If RB3.Checked = True Then
            patient1 = -0.251
        End If
        If RB4.Checked = True Then
            patient1 = -0.128
        End If
        If RB5.Checked = True Then
            patient1 = -0.168
        End If
        If RB6.Checked = True Then
            patient1 = -0.393
        End If
        If RB7.Checked = True Then
            patient1 = -1.798
        End If
        If RB8.Checked = True Then
            patient1 = -1.368
        End If
        If RB9.Checked = True Then
            patient1 = -0.424
        End If
        If RB10.Checked = True Then
            patient1 = -0.191
        End If
        If RB11.Checked = True Then
            patient1 = -0.142
        End If
        If RB12.Checked = True Then
            patient1 = -1.507
        End If
        If RB13.Checked = True Then
            patient1 = 0
        End If
        If RB14.Checked = True Then
            patient1 = -0.113
        End If
        If RB15.Checked = True Then
            patient1 = -3.353
        End If
        If RB16.Checked = True Then
            patient1 = -0.584
        End If
        If RB17.Checked = True Then
            patient1 = -0.891
        End If
        If RB18.Checked = True Then
            patient1 = -0.731
        End If
        If RB19.Checked = True Then
            patient1 = -0.517
        End If
        If RB20.Checked = True Then
            patient1 = -1.228
        End If
        If RB21.Checked = True Then
            patient1 = +0.723
        End If
        If RB22.Checked = True Then
            patient1 = +0.334
        End If
        If RB23.Checked = True Then
            patient1 = -0.259
        End If
        If RB24.Checked = True Then
            patient1 = -0.493
        End If
        If RB25.Checked = True Then
            patient1 = +0.47
        End If
        If RB26.Checked = True Then
            patient1 = -0.89
        End If
        If RB27.Checked = True Then
            patient1 = -0.759
        End If
        If RB28.Checked = True Then
            patient1 = +0.501
        End If
        If RB29.Checked = True Then
            patient1 = -0.885
        End If
        If RB30.Checked = True Then
            patient1 = -1.684
        End If
        If RB31.Checked = True Then
            patient1 = -0.995
        End If
        If RB32.Checked = True Then
            patient1 = -0.788
        End If
        If RB33.Checked = True Then
            patient1 = -1.245
        End If
        If RB34.Checked = True Then
            patient1 = -0.248
        End If
        If RB35.Checked = True Then
            patient1 = -0.06
        End If
        If RB36.Checked = True Then
            patient1 = -1.261
        End If
        If RB37.Checked = True Then
            patient1 = -1.315
        End If
        If RB38.Checked = True Then
            patient1 = -0.802
        End If
        If RB39.Checked = True Then
            patient1 = -1.204
        End If
        If RB40.Checked = True Then
            patient1 = -1.042
        End If
        If RB41.Checked = True Then
            patient1 = -0.699
        End If
        If RB42.Checked = True Then
            patient1 = -0.617
        End If
        If RB43.Checked = True Then
            patient1 = -0.682
        End If
        If RB44.Checked = True Then
            patient1 = -0.113
        End If
        If RB45.Checked = True Then
            patient1 = -0.393
        End If
        If RB46.Checked = True Then
            patient1 = -0.168
        End If
        If RB47.Checked = True Then
            patient1 = -0.14
        End If
        If RB48.Checked = True Then
            patient1 = -0.797
        End If
        If RB49.Checked = True Then
            patient1 = -0.61
        End If
        If RB50.Checked = True Then
            patient1 = -1.15
        End If
        If RB51.Checked = True Then
            patient1 = -0.613
        End If
        If RB52.Checked = True Then
            patient1 = -0.196
        End If

        ' Array order follows the numbering, so index i holds RB(i+1); the two loops split it into
        ' RB1 to RB29 and RB30 to RB52.
        Dim RBs() As RadioButton = {RB1, RB2, RB3, RB4, RB5, RB6, RB7, RB8, RB9, RB10, RB11, RB12, RB13, RB14, RB15, RB16, RB17, RB18, RB19, RB20, RB21, RB22, RB23, RB24, RB25, RB26, RB27, RB28, RB29, RB30, RB31, RB32, RB33, RB34, RB35, RB36, RB37, RB38, RB39, RB40, RB41, RB42, RB43, RB44, RB45, RB46, RB47, RB48, RB49, RB50, RB51, RB52}

        ' B is the logistic e^x/(1+e^x) of x = -3.517 + 0.146*score + patient1. For example, a
        ' score of 20 with RB13 (patient1 = 0) gives x = -0.597 and B ≈ 0.355. Val reads the
        ' leading number of the text and gives 0 when there is none, so an empty score still
        ' yields a value.
        For i = 0 To 28
            If RBs(i).Checked = True Then
                B = Exp(-3.517 + Val(APACHE评分.TextBox1.Text) * 0.146 + patient1) / (1 + Exp(-3.517 + Val(APACHE评分.TextBox1.Text) * 0.146 + patient1))
                APACHE评分.TextBox3.Text = "非手术患者"
            End If
        Next

        ' This uses the same formula with 0.603 added to x. For example, a score of 20 with RB30
        ' gives x = -3.517 + 2.92 + 0.603 - 1.684 = -1.678, and B ≈ 0.157.
        For i = 29 To 51
            If RBs(i).Checked = True Then
                B = Exp(-3.517 + Val(APACHE评分.TextBox1.Text) * 0.146 + 0.603 + patient1) / (1 + Exp(-3.517 + Val(APACHE评分.TextBox1.Text) * 0.146 + 0.603 + patient1))
                APACHE评分.TextBox3.Text = "手术患者"
            End If
        Next

        ' B is set only inside a loop whose button is checked. Otherwise it stays Nothing, which
        ' late-bound comparison treats as equal to 0, so a warning appears and the form stays
        ' open.
        If B = 0 Then
            MsgBox("未进行选择，无法返回R值！", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        End If

        ' TextBox5 gets B*100 to two decimals and TextBox2 the same value through FormatPercent,
        ' e.g. 35.50 and 35.50% for B ≈ 0.355.
        APACHE评分.TextBox5.Text = FormatNumber(B * 100, 2, TriState.True)
        APACHE评分.TextBox2.Text = FormatPercent(B, 2, TriState.True)
        ' Only controls placed directly on this form are searched, and the caption of the first
        ' checked one in collection order is taken.
        APACHE评分.TextBox4.Text = Controls.OfType(Of RadioButton).FirstOrDefault(Function(r) r.Checked).Text
        ' Closing comes last, so every result is already written to APACHE评分 before this form goes
        ' away.
        Me.Close()
    End Sub

End Class
