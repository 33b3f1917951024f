Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs every test body on one thread kept for the whole run, as the program runs on its UI thread,
''' and answers the modal windows that a click opens.
''' </summary>
Public Module UI
    Private ReadOnly Jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Jobs.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Jobs.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                             f.Dispose()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the window's timers and messages run until the condition holds or the time is up.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000) As Boolean
        Dim deadline = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < deadline
        Return False
    End Function

    ''' <summary>
    ''' Runs the action; each message box it opens is recorded as "caption|text" and answered with
    ''' the given result, and each other modal window is handed to reply.
    ''' </summary>
    Public Function Dialogs(ByVal action As Action, Optional ByVal reply As Action(Of Form) = Nothing, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                           seen.Add(f.Text & "|" & CStr(text))
                                           f.DialogResult = answer
                                       ElseIf reply IsNot Nothing Then
                                           reply(f)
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
        Return seen
    End Function

    ''' <summary>Opens a window from its menu item and gives the one window of its type.</summary>
    Public Function Open(Of T As Form)(ByVal main As FormMain, ByVal item As ToolStripMenuItem) As T
        item.PerformClick()
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>Types a node into the Network Node menu's dialog and presses OK, or Cancel.</summary>
    Public Sub SetNode(ByVal main As FormMain, ByVal node As String, Optional ByVal ok As Boolean = True)
        Dialogs(Sub() main.ToolStripMenuItemNetworkNode.PerformClick(),
                Sub(f)
                    Dim dialog = CType(f, FormNetworkNode)
                    dialog.TextBoxNetworkNode.Text = node
                    If ok Then dialog.OK.PerformClick() Else dialog.Cancel.PerformClick()
                End Sub)
    End Sub

    Public Function Texts(ByVal items As IList) As String()
        Return items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    Public Function TagValue(ByVal name As String) As Object
        Return StandIn.DataService.Read("", name).Value
    End Function

    ''' <summary>Starts the program's main window as My.Application does.</summary>
    Public Function StartMain() As FormMain
        Dim main As New FormMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function
End Module
