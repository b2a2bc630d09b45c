Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Startup runs before the main window opens, so setting e.Cancel here ends the program
        ''' without showing any form.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup ' Password protection
            ' An empty stored password turns protection off. The test sets "s3cret" and expects
            ' one prompt per start.
            If My.Settings.Password <> "" Then
                If InputBox("Please enter your password:", "Password") <> My.Settings.Password Then
                    e.Cancel = True
                End If
            End If
        End Sub
    End Class
End Namespace
