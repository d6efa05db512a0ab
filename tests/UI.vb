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

    ''' <summary>
    ''' Runs action and answers the modal dialog that it opens (a save dialog, which saves into the
    ''' working folder, or a message box) with the button of that text. Returns what a message box
    ''' said.
    ''' </summary>
    Function Answer(action As Action, Optional button As String = "Save") As String
        Dim said As String = Nothing
        Dim timer As New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                ' The save dialog opens in the folder last used: type the name into the working folder.
                Dim name = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If name IsNot Nothing Then name.Text = Path.GetFullPath(name.Text)
                said = TryCast(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog), String)
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return said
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
