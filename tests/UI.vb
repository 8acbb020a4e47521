' Test helper: runs each test body on one Windows Forms thread with its own message loop, where
' the forms' default instances live, and closes the message boxes the program opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module UI
    Private uiThread As Threading.Thread
    Private host As Form
    Private said As String = ""

    Public ReadOnly Property Forms As Global.Evvitro._2.My.MyProject.MyForms
        Get
            Return Global.Evvitro._2.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs body on the UI thread, started anew after the program has ended it.</summary>
    Public Sub Run(ByVal body As Action)
        If uiThread Is Nothing OrElse Not uiThread.IsAlive Then
            Dim ready As New Threading.ManualResetEvent(False)
            uiThread = New Threading.Thread(Sub()
                                                host = New Form()
                                                Dim handle = host.Handle
                                                Dim watch As New Timer With {.Interval = 50}
                                                AddHandler watch.Tick, AddressOf CloseMessageBoxes
                                                watch.Start()
                                                ready.Set()
                                                Application.Run()
                                            End Sub)
            uiThread.SetApartmentState(Threading.ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            body()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Waits for the UI thread to end after the program called Application.Exit.</summary>
    Public Function Ended(ByVal seconds As Integer) As Boolean
        Return uiThread.Join(seconds * 1000)
    End Function

    ''' <summary>Shows Form1 and winout as Button1 does, with the given page selected.</summary>
    Public Function Main(Optional ByVal page As TabPage = Nothing) As Global.Evvitro._2.Form1
        Dim f = Forms.Form1
        f.Show()
        If Not Forms.winout.Visible Then f.Button1.PerformClick()
        If page IsNot Nothing Then f.TabControl1.SelectedTab = page
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Pumps messages until done() holds or the time runs out.</summary>
    Public Function Until(ByVal done As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        Do Until done()
            If DateTime.Now > stopAt Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Raises an event the way the user would, through the control's protected On... method.</summary>
    Public Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal args As EventArgs)
        target.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Runs action and returns the texts of the message boxes it opened.</summary>
    Public Function Messages(ByVal action As Action) As String
        said = ""
        action()
        Return said
    End Function

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms
            If open.GetType().Name = "MessageBoxForm" Then
                said &= CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(open)) & vbLf
                open.Close()
                Exit For
            End If
        Next
    End Sub
End Module
