Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one long-lived UI thread: the program's default form instances
''' (frmCommunications, frmMainUI ...) belong to the thread that first touches them.
''' Message boxes and other modal windows that open meanwhile are answered with Answer
''' and their text is kept in Dialogs.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Public ReadOnly Dialogs As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents DialogTimer As Windows.Forms.Timer

    Public Sub Run(ByVal body As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each a In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Using finished As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             If DialogTimer Is Nothing Then DialogTimer = New Windows.Forms.Timer With {.Interval = 200, .Enabled = True}
                             Dialogs.Clear()
                             Answer = DialogResult.OK
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             finished.Set()
                         End Try
                     End Sub)
            finished.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the UI thread handle its messages (timers, BeginInvoke) for a while.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>Raises a control's event (KeyPress, KeyDown, Leave ...) as the user's key or click would.</summary>
    Public Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    Private Sub DialogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DialogTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                Dialogs.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                f.DialogResult = Answer
            End If
        Next
    End Sub
End Module
