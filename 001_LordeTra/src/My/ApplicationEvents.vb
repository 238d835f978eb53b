Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Before the main window is made: the database is created when missing, and the
        ''' subscription service tells the days left. When it can't be reached or refuses, the
        ''' program runs as the basic edition.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            CreateDatabaseIfMissing()
            BusinessName = My.Settings.BusinessName
            ProdHDSN = GetHDSN()
            Try
                Dim Subscriptions As New com.belvirio.Subscriptions.Subscriptions
                Dim User As New com.belvirio.Subscriptions.PremiumUsers
                User.HDSN = ProdHDSN
                User.UserName = UserName
                Subscriptions.GetDaysLeft(User)
                DaysLeft = User.DaysLeft
                StateMsg = User.StateMessage
            Catch ex As Exception
                DaysLeft = 0
                StateMsg = "None"
            End Try
            If StateMsg = "" Then StateMsg = "None"
            isPremium = DaysLeft > 0
        End Sub

        ''' <summary>
        ''' An exception that no Catch takes ends in the error report, as every other fault does,
        ''' and the program goes on.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = False
            ReportError("Unhandled exception ", e.Exception)
        End Sub

    End Class

End Namespace
