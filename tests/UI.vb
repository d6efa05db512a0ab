Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's forms as a user would, on an STA thread that pumps its messages, in a
''' fresh working folder. tests/run.sh runs each test in a process of its own, with its own
''' settings: the program's forms, timers and web clients outlive a test.
''' </summary>
Module UI
    Friend ReadOnly Property Settings As GalleRix.My.MySettings
        Get
            Return GalleRix.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As GalleRix.My.MyProject.MyForms
        Get
            Return GalleRix.My.MyProject.Forms
        End Get
    End Property

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
                ' Mono starts a timer only on a thread that has a message queue: make this one's.
                Application.DoEvents()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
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
    ''' Runs action, and inDialog on the modal dialog that it opens, from a timer tick while the
    ''' dialog is up.
    ''' </summary>
    Sub Modal(action As Action, inDialog As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim timer As New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                Try
                    inDialog(dialog)
                Catch ex As Exception
                    failure = ex
                    dialog.Close()
                End Try
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs action and answers the modal dialog that it opens (a save dialog, which saves into the
    ''' working folder, or a message box) with the button of that text. Returns what a message box
    ''' said.
    ''' </summary>
    Function Answer(action As Action, Optional button As String = "Save") As String
        Dim said As String = Nothing
        Modal(action,
              Sub(dialog)
                  ' The save dialog opens in the folder last used: type the name into the working folder.
                  Dim name = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                  If name IsNot Nothing Then name.Text = Path.GetFullPath(name.Text)
                  said = TryCast(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog), String)
                  dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
              End Sub)
        Return said
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The file's text, or Nothing while it is missing or still being written.</summary>
    Function Written(file As String) As String
        Try
            Return IO.File.ReadAllText(file)
        Catch ex As IOException
            Return Nothing
        End Try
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
        Settings.Save()
    End Sub

    ''' <summary>Puts the three catalogue lists where Updating_Repo leaves them.</summary>
    Sub CopyLists()
        AfterSplash()
        For Each list In {"alist", "elist", "ulist"}
            File.WriteAllText(list & ".mstore", Served("mstore/apps/data/" & list & ".mstore"))
        Next
    End Sub

    ''' <summary>Shows the home window without its own-update check, which has tests of its own.</summary>
    Function ShowHome() As Home_Form
        CopyLists()
        Forms.Home_Form.UpdateTimer.Stop()
        Forms.Home_Form.Show()
        Return Forms.Home_Form
    End Function
End Module
