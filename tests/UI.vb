Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's forms as a user would, all on one STA thread that pumps its messages
''' (the program's default form instances are per thread, and Mono posts the web clients' events
''' to the first thread that made a form). Each test starts in a fresh working folder with the
''' settings reset, and ends with every form disposed.
''' </summary>
Module UI
    Friend ReadOnly Settings As GalleRix.My.MySettings = GalleRix.My.MySettings.Default
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Friend ReadOnly Property Forms As GalleRix.My.MyProject.MyForms
        Get
            Return GalleRix.My.MyProject.Forms
        End Get
    End Property

    Private Function StartWorker() As Thread
        Dim worker As New Thread(
            Sub()
                ' Mono starts a timer only on a thread that has a message queue: make this one's.
                Application.DoEvents()
                For Each job In Work.GetConsumingEnumerable()
                    job()
                Next
            End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        Return worker
    End Function

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(
            Sub()
                Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
                Settings.Reset()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    DisposeForms()
                    done.Set()
                End Try
            End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Disposes the open forms and the default instances, shown or not.</summary>
    Private Sub DisposeForms()
        Dim flags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
        Dim defaults = Forms.GetType().GetFields(flags).Select(Function(field) TryCast(field.GetValue(Forms), Form))
        For Each form In defaults.Concat(Application.OpenForms.Cast(Of Form)()).Where(Function(f) f IsNot Nothing).Distinct().ToList()
            ' Home_Form has no Dispose of its own: its timers would tick on into the next test.
            TryCast(form.GetType().GetField("components", flags)?.GetValue(form), IDisposable)?.Dispose()
            form.Dispose()
        Next
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time is up.</summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 15) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Runs body with a hosts file in which no name but localhost resolves.</summary>
    Sub Offline(body As Action)
        Dim hosts = Path.GetTempFileName()
        File.WriteAllText(hosts, "127.0.0.1 localhost" & vbLf)
        Process.Start("mount", "--bind " & hosts & " /etc/hosts").WaitForExit()
        Try
            body()
        Finally
            Process.Start("umount", "/etc/hosts").WaitForExit()
        End Try
    End Sub
End Module

Module Server
    ''' <summary>The address that the program's default server names, served from stubs/server.</summary>
    Friend Const Address As String = "http://main-host.example/"

    Function Served(file As String) As String
        Return IO.File.ReadAllText(Path.Combine(Environment.GetEnvironmentVariable("STUBS"), "server", file))
    End Function

    ''' <summary>Sets Server and Language as the splash leaves them.</summary>
    Sub AfterSplash()
        Settings.Server = Address
        Settings.Language = "EN"
    End Sub

    ''' <summary>Puts the three catalogue lists where Updating_Repo leaves them.</summary>
    Sub CopyLists()
        AfterSplash()
        For Each list In {"alist", "elist", "ulist"}
            File.WriteAllText(list & ".mstore", Served("mstore/apps/data/" & list & ".mstore"))
        Next
    End Sub
End Module
