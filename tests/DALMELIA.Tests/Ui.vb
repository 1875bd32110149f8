Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs test code on one thread that owns the program's forms, as the program's own UI thread
''' does, and pumps its messages between calls.
''' </summary>
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Pump As Thread = StartPump()

    Private Function StartPump() As Thread
        Dim t As New Thread(Sub()
                                Dim a As Action = Nothing
                                Do
                                    If Work.TryTake(a, 10) Then a()
                                    Application.DoEvents()
                                Loop
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal action As Action)
        Dim done As New ManualResetEventSlim
        Dim err As Exception = Nothing
        Work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         err = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If err IsNot Nothing Then ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>Lets the UI thread handle its pending messages for a while.</summary>
    Public Sub Pause(ByVal milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Run(Sub() Application.DoEvents())
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The program's main window, shown as My.Application shows it.</summary>
    Public Function MainForm() As frm_main
        Dim f As frm_main = Nothing
        Run(Sub()
                f = My.MyProject.Forms.frm_main
                If Not f.Visible Then f.Show()
            End Sub)
        Return f
    End Function
End Module
