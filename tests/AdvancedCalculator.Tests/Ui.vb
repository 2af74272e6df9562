''' <summary>
''' The program's default forms (My.Forms) belong to the thread that made them, as they do to the
''' program's one UI thread, so every test runs its body on one such thread here.
''' </summary>
Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)

    Sub New()
        Dim Thread As New System.Threading.Thread(Sub()
                                                      For Each Job In Work.GetConsumingEnumerable()
                                                          Job()
                                                      Next
                                                  End Sub)
        Thread.IsBackground = True
        Thread.SetApartmentState(System.Threading.ApartmentState.STA)
        Thread.Start()
        ' No test reaches the vendor: the update check is off unless a test turns it on, and any request
        ' goes to this machine. My.Settings is first read on the UI thread, as in the program, so that
        ' its save at exit hangs on that thread's My.Application.
        System.Net.WebRequest.DefaultWebProxy = New System.Net.WebProxy("127.0.0.1", 9)
        Work.Add(Sub() MySettings.Default.Startup_Update_Check = "No")
    End Sub

    Sub Run(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim Done As New System.Threading.ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     Done.Set()
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>Clicks Window's keys by their texts, in order.</summary>
    Sub Press(ByVal Window As Main, ByVal ParamArray Keys() As String)
        For Each Key In Keys
            For Each Control As Control In Window.Controls
                If TypeOf Control Is Button AndAlso Control.Text = Key Then CType(Control, Button).PerformClick()
            Next
        Next
    End Sub

    ''' <summary>Throws the old default Main away and shows a new one, so that its Load runs again.</summary>
    Function NewMain() As Main
        MyProject.Forms.Main = Nothing
        MyProject.Forms.Main.Show()
        Return MyProject.Forms.Main
    End Function

    ''' <summary>
    ''' Runs Body and, when a window titled Title opens meanwhile (a MessageBox or a dialog blocks
    ''' until closed), hands it to Inside and closes it; tells whether one opened.
    ''' </summary>
    Function Closes(ByVal Title As String, ByVal Body As Action, Optional ByVal Inside As Action(Of Form) = Nothing) As Boolean
        Dim Seen As Boolean = False
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick, Sub()
                                   For Each Window As Form In Application.OpenForms
                                       If Window.Visible AndAlso Window.Text = Title Then
                                           Watch.Stop()
                                           Seen = True
                                           If Inside IsNot Nothing Then Inside(Window)
                                           Window.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Watch.Start()
        Body()
        Watch.Dispose()
        Return Seen
    End Function
End Module
