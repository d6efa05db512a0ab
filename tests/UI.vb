Imports System.Threading

''' <summary>
''' Drives the program's forms as a user would: each test runs on its own STA thread (the
''' program's default form instances are per thread), in a fresh working folder, with the
''' settings reset, and pumps that thread's messages while it waits.
''' </summary>
Module UI
    Friend ReadOnly Settings As GalleRix.My.MySettings = GalleRix.My.MySettings.Default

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
                Settings.Reset()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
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
