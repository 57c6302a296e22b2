Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms the way a user does, on one thread (the forms' default instances belong
''' to the thread that made them), and answers the message boxes and dialogs they open.
''' </summary>
Friend Module Ui

    Private ReadOnly work As New BlockingCollection(Of Action)()
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the action on the forms' thread and passes its exception on.</summary>
    Public Sub Run(ByVal action As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Runs the action on the forms' thread; every message box it opens is answered with the given
    ''' result and its text recorded, and every other modal form is handed to onDialog (if given) and closed.
    ''' </summary>
    Public Function Answering(ByVal result As DialogResult, ByVal action As Action, Optional ByVal onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim handling As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Run(Sub()
                Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
                AddHandler timer.Tick, Sub()
                                           Dim open = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToArray()
                                           Dim boxes = open.Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                                           For Each box As Form In boxes
                                               messages.Add(MessageText(box))
                                               box.DialogResult = result
                                           Next
                                           ' a dialog is handed on only once its Load's message boxes are answered
                                           If boxes.Length > 0 Then Return
                                           For Each f As Form In open
                                               If handling.Contains(f) Then Continue For
                                               If onDialog IsNot Nothing Then
                                                   ' run from the dialog's own message loop, not inside this tick, so that
                                                   ' the timer goes on answering what onDialog opens in turn
                                                   handling.Add(f)
                                                   f.BeginInvoke(Sub()
                                                                     Try
                                                                         onDialog(f)
                                                                     Catch ex As Exception
                                                                         If failure Is Nothing Then failure = ex
                                                                     Finally
                                                                         handling.Remove(f)
                                                                         f.Close()
                                                                     End Try
                                                                 End Sub)
                                               End If
                                           Next
                                       End Sub
                timer.Start()
                Try
                    action()
                Finally
                    timer.Stop()
                    timer.Dispose()
                End Try
                If failure IsNot Nothing Then Throw failure
            End Sub)
        Return messages
    End Function

    Private Function MessageText(ByVal box As Form) As String
        Dim texts = box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Where(Function(fi) fi.FieldType Is GetType(String)) _
            .Select(Function(fi) CStr(fi.GetValue(box))) _
            .Where(Function(s) Not String.IsNullOrEmpty(s) AndAlso s <> box.Text)
        Return String.Join(" ", texts)
    End Function

End Module
