Imports System.Collections.Concurrent
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Runs all form work on one thread, and does to a control what a user's scroll, leaving a box or
''' the passing of time would do.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item As Action In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Shows the main window and ticks Open, runs the body, then closes the window.</summary>
    Public Sub WithBoard(ByVal body As Action(Of S626Demo.frmMain))
        Run(Sub()
                Dim main As S626Demo.frmMain = Forms.frmMain
                main.Show()
                main.ChkIsOpen.CheckState = CheckState.Checked
                Try
                    body(main)
                Finally
                    If Not main.IsDisposed Then main.Close()
                End Try
            End Sub)
    End Sub

    Public ReadOnly Property Forms() As S626Demo.My.MyProject.MyForms
        Get
            Return S626Demo.My.MyProject.Forms
        End Get
    End Property

    Private Sub Raise(ByVal target As Object, ByVal type As Type, ByVal name As String, ByVal args As EventArgs)
        type.GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Moves the bar to value and ends the scroll there.</summary>
    Public Sub Scroll(ByVal bar As ScrollBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, GetType(ScrollBar), "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, value))
    End Sub

    ''' <summary>Focus leaves the box, which validates what was typed.</summary>
    Public Sub Leave(ByVal box As Control)
        Raise(box, GetType(Control), "OnValidating", New CancelEventArgs())
    End Sub

    Public Sub Tick(ByVal timer As System.Windows.Forms.Timer)
        Raise(timer, GetType(System.Windows.Forms.Timer), "OnTick", EventArgs.Empty)
    End Sub
End Module
