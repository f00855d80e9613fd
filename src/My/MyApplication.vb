' When a second copy of the application is launched, the first argument of that new launch goes to
' the already running instance's Form6954 file handler.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            Dim argCount As Integer = My.Application.CommandLineArgs.Count
            If argCount > 0 Then
                ' Only the first argument is passed on, and the handler gets Nothing for both
                ' sender and event arguments.
                My.Forms.Form6954.OpenFileDialog1_FileOk(Nothing, Nothing, e.CommandLine(0))
            End If
        End Sub

    End Class

End Namespace
