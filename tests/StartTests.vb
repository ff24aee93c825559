''' <summary>
''' Starts the program's own WinForms application and checks the main window's first state and the
''' forms its three buttons open.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowAndItsButtonsOpenTheForms()
        Run(Sub()
                Dim registered As String = Nothing
                Dim opened As New List(Of String)
                ' Application.Run blocks until the main window closes, so a timer on the same
                ' thread polls for Form1, then clicks its buttons, records the open forms and
                ' closes it.
                Using click As New Windows.Forms.Timer With {.Interval = 20}
                    AddHandler click.Tick, Sub()
                                               Dim main As Form1 = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                                               If main Is Nothing Then Return
                                               ' The timer is stopped first so that a later tick
                                               ' cannot click the buttons again while the forms
                                               ' open.
                                               click.Stop()
                                               registered = main.YyTB.Text
                                               main.SjlrButton.PerformClick()
                                               main.CxButton.PerformClick()
                                               main.ApacheButton.PerformClick()
                                               opened.AddRange(Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name))
                                               ' Closing the main window ends Application.Run,
                                               ' which lets the assertions below run.
                                               main.Close()
                                           End Sub
                    click.Start()
                    Global.ICU信息化系统.My.MyProject.Application.Run({})
                End Using
                Assert.Equal("", registered)
                Assert.Equal({"Form1", "数据录入", "查询", "APACHE评分"}, opened)
            End Sub)
    End Sub
End Class
