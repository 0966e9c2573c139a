Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Shows the About window until it is hidden, then cancels the rest of the start, so the
        ''' program ends with it.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            My.Forms.AboutForm.ShowDialog()
            e.Cancel = True
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim errorWindow As New ErrorForm(e.Exception)
            errorWindow.ShowDialog()
        End Sub

    End Class

End Namespace
