Namespace My

    ''' <summary>
    ''' The program shows the version dialog and ends when it is closed.
    ''' </summary>
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            My.Forms.fVersionInfo.ShowDialog()
            e.Cancel = True
        End Sub

    End Class

End Namespace
