<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test body on one UI thread with a message loop, as the program runs its screens,
''' and answers the message boxes the screens show: it keeps their texts in Messages and clicks
''' the button named by Answer.
''' </summary>
Public NotInheritable Class UI
    Private Shared host As Form
    Public Shared ReadOnly Messages As New List(Of String)
    Public Shared Answer As String = "OK"

    Private Shared Sub Start()
        Dim ready As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(Sub()
                                host = New Form()
                                Dim handle = host.Handle
                                Dim timer As New Timer With {.Interval = 100}
                                AddHandler timer.Tick, AddressOf AnswerBoxes
                                timer.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Shared Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso Not f.IsDisposed Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                Dim buttons = f.Controls.OfType(Of Button)()
                Dim b = buttons.FirstOrDefault(Function(x) x.Text = Answer)
                If b Is Nothing Then b = buttons.First()
                b.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs body on the UI thread from the start window, then closes every screen it opened.
    ''' </summary>
    Public Shared Sub Run(ByVal body As Action(Of frmMain))
        If host Is Nothing Then Start()
        Dim err As Exception = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Messages.Clear()
                                          Answer = "OK"
                                          Dim main As New frmMain()
                                          Try
                                              main.Show()
                                              Application.DoEvents()
                                              body(main)
                                          Catch ex As Exception
                                              err = ex
                                          Finally
                                              For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                  If f IsNot host Then f.Close()
                                                  ' Mono validates every bound control on close and keeps the screen
                                                  ' open when one holds text its column can't take.
                                                  If f IsNot host AndAlso Not f.IsDisposed Then f.Dispose()
                                              Next
                                              Application.DoEvents()
                                          End Try
                                      End Sub))
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>The open screen of type T.</summary>
    Public Shared Function Screen(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Raises a control event the way a user's action does, e.g. Raise(box, "OnLostFocus").</summary>
    Public Shared Sub Raise(ByVal c As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Picks an item of a combo box by its text, as a user's click in the list does.</summary>
    Public Shared Sub Pick(ByVal box As ComboBox, ByVal text As String)
        box.SelectedIndex = -1
        box.SelectedIndex = box.Items.Cast(Of Object)().Select(Function(o) box.GetItemText(o)).ToList().IndexOf(text)
        Application.DoEvents()
    End Sub
End Class

''' <summary>Reads the database the screens write to.</summary>
Public NotInheritable Class Db
    Public Shared Function Table(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Dim dt As New DataTable
        Using conn As New SqlClient.SqlConnection(drabeDex.My.MySettings.Default.drabeDexConnectionString)
            Dim cmd As New SqlClient.SqlCommand(sql, conn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Call New SqlClient.SqlDataAdapter(cmd).Fill(dt)
        End Using
        Return dt
    End Function

    Public Shared Function Scalar(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        Dim dt = Table(sql, args)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    ''' <summary>A fresh serial or slip number, so that tests don't meet each other's rows.</summary>
    Public Shared Function NewKey(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
    End Function
End Class
