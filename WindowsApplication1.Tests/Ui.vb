Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms live on one UI thread with its own message loop, as in the program. The
''' tests hand their steps to it and answer the message boxes and dialogs that a step opens.
''' </summary>
Friend NotInheritable Class Ui
    Private Shared ReadOnly marshal As Control
    Private Shared failure As Exception

    Shared Sub New()
        Dim ready As New ManualResetEvent(False)
        Dim created As Control = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException, True)
                                         AddHandler Application.ThreadException, Sub(s, e) failure = e.Exception
                                         created = New Control()
                                         created.CreateControl()
                                         Dim handle = created.Handle
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
        If failure IsNot Nothing Then Throw New Exception("The UI thread did not start", failure)
        marshal = created
        StandIns.Start()
    End Sub

    ''' <summary>Runs the step on the UI thread and waits for it; a handler's exception fails the test.</summary>
    Public Shared Function Run(Of T)(ByVal f As Func(Of T)) As T
        failure = Nothing
        Dim result As T = CType(marshal.Invoke(f), T)
        Settle()
        Return result
    End Function

    Public Shared Sub Run(ByVal a As Action)
        Run(Function()
                a()
                Return True
            End Function)
    End Sub

    ''' <summary>Starts a step that opens a modal window, without waiting for it.</summary>
    Public Shared Sub Start(ByVal a As Action)
        failure = Nothing
        marshal.BeginInvoke(a)
    End Sub

    ''' <summary>Lets pending messages run and raises the exception of any handler.</summary>
    Public Shared Sub Settle()
        marshal.Invoke(New Action(Sub() Application.DoEvents()))
        If failure IsNot Nothing Then
            Dim f As Exception = failure
            failure = Nothing
            Throw New Exception("The program failed: " & f.ToString(), f)
        End If
    End Sub

    ''' <summary>Waits for an open, visible form of that type.</summary>
    Public Shared Function WaitFor(Of T As Form)(Optional ByVal seconds As Integer = 20) As T
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While watch.Elapsed.TotalSeconds < seconds
            Dim found As T = Run(Function() Application.OpenForms.Cast(Of Form)().ToList().OfType(Of T)().FirstOrDefault(Function(f) f.Visible))
            If found IsNot Nothing Then Return found
            Thread.Sleep(50)
        End While
        Throw New TimeoutException(GetType(T).Name & " did not open")
    End Function

    ''' <summary>Answers the open message box and returns its text.</summary>
    Public Shared Function Answer(ByVal result As DialogResult) As String
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While watch.Elapsed.TotalSeconds < 20
            Dim box As Form = Nothing
            Dim text As String = Run(Function()
                                         For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                                 Dim message As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                                 f.DialogResult = result
                                                 box = f
                                                 Return message
                                             End If
                                         Next
                                         Return Nothing
                                     End Function)
            If text IsNot Nothing Then
                WaitForLoops({box})
                Return text
            End If
            Thread.Sleep(50)
        End While
        Throw New TimeoutException("No message box opened")
    End Function

    ''' <summary>Raises the control's GotFocus or LostFocus as the focus moving would.</summary>
    Public Shared Sub RaiseFocus(ByVal control As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The program's default instance of a form, as My.Forms gives it on the UI thread.</summary>
    Public Shared ReadOnly Property Forms As MyProject.MyForms
        Get
            Return Run(Function() MyProject.Forms)
        End Get
    End Property

    ''' <summary>
    ''' Waits until the modal loop of each dialog has returned, so that the next step runs after the
    ''' code that showed it and not nested inside the loop.
    ''' </summary>
    Private Shared Sub WaitForLoops(ByVal dialogs As IEnumerable(Of Form))
        For i As Integer = 1 To 100
            If Not Run(Function() dialogs.Any(Function(f) f.Modal)) Then Exit For
            Thread.Sleep(50)
        Next
    End Sub

    ''' <summary>Closes every form the program opened, so the next test starts afresh.</summary>
    Public Shared Sub CloseAll()
        Dim dialogs As List(Of Form) = Run(Function()
                                               Dim modal As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                   If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close()
                                               Next
                                               Return modal
                                           End Function)
        ' Mono's modal loop never ends once its form is disposed, so the default instances go
        ' only after every dialog's loop has returned.
        WaitForLoops(dialogs)
        Run(Sub()
                MyProject.Forms.PKNP = Nothing
                MyProject.Forms.Add_city = Nothing
                MyProject.Forms.Add_state = Nothing
                MyProject.Forms.Add_ZippCode = Nothing
                MyProject.Forms.Rodne_cislo = Nothing
                MyProject.Forms.Vypis = Nothing
                MyProject.Forms.Certificates = Nothing
            End Sub)
    End Sub
End Class

''' <summary>Starts the SQL Server stand-in on a fresh database and points the settings at it.</summary>
Public NotInheritable Class StandIns
    Public Shared ReadOnly Root As String = FindRoot()
    Public Shared DatabaseFile As String

    Public Shared Sub Start()
        DatabaseFile = Path.Combine(Path.GetTempPath(), "GALNEVEX-tests-" & Process.GetCurrentProcess().Id & ".db")
        If File.Exists(DatabaseFile) Then File.Delete(DatabaseFile)
        Dim sqlPort As Integer = FreePort()
        StartProcess(Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"),
                     sqlPort & " """ & Path.Combine(Root, "WindowsApplication1", "Database", "GALNEVEX.sql") & """ """ & DatabaseFile & """", "SQL Server stand-in on")
        Dim connection As String = "Data Source=127.0.0.1," & sqlPort & ";Initial Catalog=GALNEVEX;User ID=galnevex;Password=galnevex;Pooling=false"
        MySettings.Default("GalneVexConnectionString") = connection
        MySettings.Default("GALNEVEXConnectionString1") = connection
        MySettings.Default("GALNEVEXConnectionString3") = connection
        Dim certificates As String = Path.Combine(Root, "stubs", "certificates")
        Process.Start("bash", Quote(Path.Combine(Root, "stubs", "make-certificates.sh")) & " " & Quote(certificates)).WaitForExit()
        Dim gatewayPort As Integer = FreePort()
        StartProcess(Path.Combine(Root, "stubs", "Gateway", "bin", "Debug", "net10.0", "Gateway.dll"),
                     Quote(Path.Combine(certificates, "gateway.pfx")) & " " & gatewayPort & " 1", "Gateway stand-in on")
        MySettings.Default("SubmissionURL") = "http://127.0.0.1:" & gatewayPort & "/submission"
    End Sub

    Private Shared Function Quote(ByVal text As String) As String
        Return """" & text & """"
    End Function

    Private Shared Sub StartProcess(ByVal dll As String, ByVal arguments As String, ByVal readyLine As String)
        Dim info As New ProcessStartInfo("dotnet", """" & dll & """ " & arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim p As Process = Process.Start(info)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not p.HasExited Then p.Kill()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not p.HasExited Then p.Kill()
        Do
            Dim line As String = p.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New Exception(dll & " did not start")
            If line.Contains(readyLine) Then Exit Do
        Loop
        Dim log As String = Path.ChangeExtension(DatabaseFile, Path.GetFileNameWithoutExtension(dll) & ".log")
        Dim drain As New Thread(Sub()
                                    Dim line As String = p.StandardOutput.ReadLine()
                                    While line IsNot Nothing
                                        File.AppendAllText(log, line & Environment.NewLine)
                                        line = p.StandardOutput.ReadLine()
                                    End While
                                End Sub) With {.IsBackground = True}
        drain.Start()
    End Sub

    Public Shared Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    Private Shared Function FindRoot() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(dir, "stubs"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Return dir
    End Function
End Class
