<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program does, starts the
''' board stand-in for a test, and answers the message and input boxes that the forms show.
''' </summary>
Friend Module Ui
    Private host As Control
    Private board As Process
    ''' <summary>The texts of the message boxes shown since the last Run.</summary>
    Friend ReadOnly Messages As New List(Of String)
    ''' <summary>What the next InputBox is answered with; Nothing presses Cancel.</summary>
    Friend InputAnswer As String

    ''' <summary>
    ''' Runs action on the forms' thread and waits for it, with the message list cleared first.
    ''' </summary>
    Friend Sub Run(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEventSlim()
            Dim loopThread As New Thread(
                Sub()
                    host = New Control()
                    host.CreateControl()
                    Dim answerer As New System.Windows.Forms.Timer With {.Interval = 50}
                    AddHandler answerer.Tick, AddressOf Answer
                    answerer.Start()
                    ready.Set()
                    Application.Run()
                End Sub)
            loopThread.IsBackground = True
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.Start()
            ready.Wait()
        End If
        Messages.Clear()
        host.Invoke(Sub()
                        Global.MOGPON.My.MyProject.Forms.frmMain.Show()
                        action()
                    End Sub)
    End Sub

    Friend ReadOnly Property Main As frmMain
        Get
            Return Global.MOGPON.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>Lets the forms' timers run for the given time.</summary>
    Friend Sub Pump(ByVal milliseconds As Integer)
        Thread.Sleep(milliseconds)
        Run(Sub() Application.DoEvents())
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf f.GetType() Is GetType(Form) Then
                ' Mono's InputBox: a plain form with a text box, OK and Cancel.
                Dim buttons = f.Controls.OfType(Of Button)()
                If InputAnswer IsNot Nothing Then f.Controls.OfType(Of TextBox)().Single().Text = InputAnswer
                buttons.Single(Function(b) b.Text = If(InputAnswer Is Nothing, "Cancel", "OK")).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the board stand-in as the given board at the tests' device path, with presets.
    ''' </summary>
    Friend Sub StartBoard(ByVal name As String, ByVal ParamArray presets() As String)
        Static stopsAtUnload As Boolean
        If Not stopsAtUnload Then AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(sender, e) StopBoard()
        stopsAtUnload = True
        StopBoard()
        Dim exe As String = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(Ui).Assembly.CodeBase).LocalPath), "BoardStandIn.exe")
        board = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & name & " " & DevicePath & " " & String.Join(" ", presets)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        board.StandardOutput.ReadLine()
    End Sub

    Friend Sub StopBoard()
        If board IsNot Nothing AndAlso Not board.HasExited Then board.Kill() : board.WaitForExit()
        board = Nothing
        IO.File.Delete(DevicePath)
    End Sub

    Friend ReadOnly Property DevicePath As String
        Get
            Return System.Configuration.ConfigurationManager.AppSettings("BoardDevice")
        End Get
    End Property
End Module
