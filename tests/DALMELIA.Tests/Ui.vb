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

    ''' <summary>
    ''' Answers the modal dialogs that open on the UI thread, as a person would, until disposed: each
    ''' reply in turn, a DialogResult for a message box, a path for a file dialog (typed into its
    ''' file name box and accepted; "" cancels it). Past the replies, message boxes get Cancel.
    ''' </summary>
    Public Function Answer(ParamArray replies() As Object) As DialogAnswers
        Dim a As New DialogAnswers(replies)
        Run(Sub() a.Start())
        Return a
    End Function

    ''' <summary>Clicks an enabled ribbon or menu item, as its button or menu entry does.</summary>
    Public Sub Click(ByVal item As DevComponents.DotNetBar.BaseItem)
        Assert.True(item.Enabled)
        GetType(DevComponents.DotNetBar.BaseItem).GetMethod("RaiseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    ''' <summary>Raises a control's own event method, as Windows Forms does for a user's input.</summary>
    Public Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Removes a tab as its close button does once the close is agreed.</summary>
    Public Sub CloseTab(ByVal f As frm_main, ByVal tab As DevComponents.DotNetBar.DockContainerItem)
        f.MainBar.Items.Remove(tab)
        tab.Control.Dispose()
    End Sub

    Public Function Chars(ByVal b As Byte(), ByVal start As Integer, ByVal count As Integer) As String
        Return System.Text.Encoding.ASCII.GetString(b, start, count)
    End Function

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

Public Class DialogAnswers
    Implements IDisposable

    ''' <summary>The text of each message box answered, in order.</summary>
    Public ReadOnly Property Seen As New List(Of String)
    Private ReadOnly Replies As Queue(Of Object)
    Private WithEvents Clock As System.Windows.Forms.Timer

    Public Sub New(ByVal replies() As Object)
        Me.Replies = New Queue(Of Object)(replies)
    End Sub

    Friend Sub Start()
        Clock = New System.Windows.Forms.Timer With {.Interval = 50}
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    Seen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                    f.DialogResult = If(Replies.Count > 0 AndAlso TypeOf Replies.Peek() Is DialogResult, CType(Replies.Dequeue(), DialogResult), DialogResult.Cancel)
                Case "DialogForm"
                    Dim path = If(Replies.Count > 0 AndAlso TypeOf Replies.Peek() Is String, CStr(Replies.Dequeue()), "")
                    If path <> "" Then f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                    ' Clicked after this tick returns, so that a message box the click opens is answered too.
                    Dim button = If(path = "", f.CancelButton, f.AcceptButton)
                    f.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() Clock.Dispose())
    End Sub
End Class
