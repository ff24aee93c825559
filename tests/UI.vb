Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test body on one thread, the one WinForms wants, with the program's forms and
''' databases fresh, and answers the message boxes the body raises, noting their text.
''' </summary>
Friend Module UI
    ''' <summary>
    ''' Test bodies are queued here and drained by a single consumer thread, so they run one at a
    ''' time in the order they were added.
    ''' </summary>
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Friend ReadOnly Messages As New List(Of String)

    Sub New()
        ' As a background thread, it does not keep the test process alive once the tests finish.
        Dim thread As New Thread(Sub()
                                     For Each item In Work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub) With {.IsBackground = True}
        ' WinForms needs a single-threaded apartment, and the apartment must be set before Start.
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
    End Sub

    Friend ReadOnly Property Forms As Global.ICU信息化系统.My.MyProject.MyForms
        Get
            Return Global.ICU信息化系统.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Queues the body, blocks the caller until it finishes, then rethrows any failure on the
    ''' caller's thread with its original stack, so the test framework reports it.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         ' The timer is created on the UI thread, so its Tick fires there every 20
                         ' ms while the body pumps messages, including inside a modal message box.
                         Using answer As New Windows.Forms.Timer With {.Interval = 20}
                             AddHandler answer.Tick, AddressOf CloseMessageBoxes
                             Try
                                 Fresh()
                                 answer.Start()
                                 body()
                             Catch ex As Exception
                                 failure = ExceptionDispatchInfo.Capture(ex)
                             Finally
                                 ' done is set in Finally so that Wait returns even when the body
                                 ' throws.
                                 done.Set()
                             End Try
                         End Using
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub Fresh()
        ' ToList takes a snapshot because disposing a form removes it from OpenForms during
        ' enumeration.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        ' Assigning Nothing to a My.Forms property disposes its default instance, and the next
        ' access creates a new one.
        For Each p As PropertyInfo In Forms.GetType().GetProperties()
            p.SetValue(Forms, Nothing)
        Next
        ' Deleting the .mdb files makes OleDbConnection rebuild each one from the .sql script
        ' beside it when it is next opened.
        For Each file In Directory.GetFiles(Path.Combine(Application.StartupPath, "database"), "*.mdb")
            IO.File.Delete(file)
        Next
        Messages.Clear()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        ' The message box form type and its private text field are found by name through
        ' reflection.
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    ''' <summary>
    ''' A key pressed in the control, as the user presses it.
    ''' </summary>
    Sub Press(ByVal control As Control, ByVal key As Keys)
        ' Calling OnKeyDown directly raises KeyDown without needing focus or real input.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>
    ''' A click on the control, as the user clicks it.
    ''' </summary>
    Sub Click(ByVal control As Control)
        ' OnClick works on any control, including CheckBoxes, which have no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Return Global.ICU信息化系统.DBOperate(sql, values)
    End Function
End Module
