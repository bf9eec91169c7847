Imports System.Collections.Concurrent
Imports System.Threading
Imports WindowsApplication_PST

''' <summary>
''' Runs the program's code for the tests: on one thread, so that every test sees the same default
''' frmMaster, with the device stand-in of stubs/ on the serial line.
''' </summary>
Public Module Program

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = startUiThread()
    Private ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
    Private deviceChannels As String = ""
    Private commandPipe As StreamWriter

    ''' <summary>Whether StartProgram starts with the device stand-in.</summary>
    Public StartWithDevice As Boolean = True
    Public ReadOnly DataDir As String = Path.Combine(Path.GetTempPath(), "gel-tests-data")
    Public ReadOnly IniPath As String = Application.StartupPath & "/ValdeNia.ini"

    Private Function startUiThread() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>The program's default frmMaster on its thread.</summary>
    Public ReadOnly Property Master As frmMaster
        Get
            Return WindowsApplication_PST.My.MyProject.Forms.frmMaster
        End Get
    End Property

    ''' <summary>Runs action on the program's thread and passes on what it throws.</summary>
    Public Sub Ui(ByVal action As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' (Re)starts the device stand-in serving the given channels, or stops it for "". fresh
    ''' restarts it with its start values even when it serves them already.
    ''' </summary>
    Public Sub Device(ByVal channels As String, Optional ByVal fresh As Boolean = False)
        If channels = deviceChannels And Not fresh Then Return
        Dim start As New ProcessStartInfo("bash", """" & Path.Combine(Stubs, "device.sh") & """ " & If(channels = "", "stop", "start " & channels)) With {.UseShellExecute = False}
        Using p As Process = Process.Start(start)
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception("device stand-in did not start")
        End Using
        deviceChannels = channels
    End Sub

    ''' <summary>Sends the stand-in command lines, such as "ev2 1 on".</summary>
    Public Sub Send(ParamArray commands() As String)
        If commandPipe Is Nothing Then
            commandPipe = New StreamWriter(New FileStream(Path.Combine(Stubs, "bin", "in"), FileMode.Open, FileAccess.Write, FileShare.ReadWrite)) With {.AutoFlush = True, .NewLine = vbLf}
        End If
        commandPipe.WriteLine(String.Join(vbLf, commands))
        Thread.Sleep(200)
    End Sub

    ''' <summary>The shipped settings, changed by "section/key=value" entries.</summary>
    Public Sub WriteIni(ParamArray changes() As String)
        Dim lines As New List(Of String)(File.ReadAllLines(Path.Combine(Stubs, "..", "src", "ValdeNia.ini")))
        For Each change As String In changes.Concat({"Tab-Settings/MeasurementDataDir=" & DataDir})
            Dim section As String = "[" & change.Substring(0, change.IndexOf("/"c)) & "]"
            Dim key As String = change.Substring(change.IndexOf("/"c) + 1, change.IndexOf("="c) - change.IndexOf("/"c))
            Dim at As Integer = lines.IndexOf(section) + 1
            While Not lines(at).StartsWith(key)
                at += 1
            End While
            lines(at) = change.Substring(change.IndexOf("/"c) + 1)
        Next
        File.WriteAllLines(IniPath, lines)
    End Sub

    ''' <summary>
    ''' A fresh start of the program, as its own start code makes it, with the device stand-in
    ''' serving channels 1 to 3 (unless StartWithDevice is off) and the settings of WriteIni. The
    ''' measuring loop that the start enters ends after its first pass. Runs on the program's
    ''' thread.
    ''' </summary>
    Public Sub StartProgram(ParamArray changes() As String)
        Device(If(StartWithDevice, "1 2 3", ""))
        If StartWithDevice Then Send("ev1 1 off", "ev1 2 off", "ev1 3 off", "ev2 1 off", "ev2 2 off", "ev2 3 off")
        Directory.CreateDirectory(DataDir)
        For Each log As String In Directory.GetFiles(DataDir)
            File.Delete(log)
        Next
        WriteIni(changes)
        WindowsApplication_PST.My.MyProject.Forms.frmMaster = Nothing
        ' The module values that a new process starts with.
        strPortName = ""
        boolStart = False
        bolHideTab = True
        intCountChannel = 1
        Dim app As New WindowsApplication_PST.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
        EndingTheMeasuringLoop(Sub() Master.Show())
    End Sub

    ''' <summary>
    ''' Runs action, which enters measureStart, and ends that loop after its first pass by clearing
    ''' boolStart, as closing the window does.
    ''' </summary>
    Public Sub EndingTheMeasuringLoop(ByVal action As Action)
        Using stopLoop As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler stopLoop.Tick, Sub() boolStart = False
            stopLoop.Start()
            action()
        End Using
    End Sub

    ''' <summary>
    ''' Answers each message box that opens while action runs with result, and returns their texts.
    ''' </summary>
    Public Function AnswerMessages(ByVal result As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using answer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler answer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                            texts.Add(If(field Is Nothing, box.Text, CStr(field.GetValue(box))))
                                            box.DialogResult = result
                                        Next
                                    End Sub
            answer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' Raises an event of a control as Windows Forms does, through its protected On method, such as
    ''' "OnLeave", for controls that a test cannot focus or that the designer keeps hidden.
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal onMethod As String)
        target.GetType().GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

End Module
