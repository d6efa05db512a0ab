''' <summary>
''' About form whose Button1 click calls Start on the openwebpage component.
''' </summary>
Public Class CLI_About

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        openwebpage.Start()
    End Sub
End Class
