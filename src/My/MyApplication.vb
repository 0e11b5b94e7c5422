' When an exception escapes the application, points the log4net appender named "FileAppender" at a
' file under the user's roaming application-data folder, logs the exception there, then warns the
' user and ends the program.
Namespace My

    Partial Friend Class MyApplication

#Region "Declarations/Properties"

        Public Shared logger As log4net.ILog = log4net.LogManager.GetLogger("Log4Net")
#End Region

#Region "Methods"

        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Try
                Dim allAppenders() As log4net.Appender.IAppender = log4net.LogManager.GetRepository.GetAppenders
                For Each oAppender As log4net.Appender.IAppender In allAppenders
                    ' Appenders are matched by name, and the cast assumes that appender is a
                    ' FileAppender; a failed cast drops to the Catch.
                    If oAppender.Name = "FileAppender" Then
                        Dim oFileAppender As log4net.Appender.FileAppender = CType(oAppender, log4net.Appender.FileAppender)
                        If Not IO.Directory.Exists(UserDataLogPath) Then
                            IO.Directory.CreateDirectory(UserDataLogPath)
                        End If
                        oFileAppender.File = UserDataLogPath + "\ims.log"
                        ' Reopens the appender so the new File path takes effect before the error
                        ' is written.
                        oFileAppender.ActivateOptions()
                    End If
                Next
                logger.Error(e.Exception.ToString)
            Catch
                MessageBox.Show("Unable to log error message.")
            Finally
                ' Finally runs whether or not logging succeeded, so the exit always happens, after
                ' the failure message if there was one.
                MessageBox.Show("Fatal error encountered. Application will now exit")
                e.ExitApplication = True
            End Try
        End Sub
#End Region

#Region "Declarations/Properties"
        Private UserDataLogPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + "DravaNex\IMS\logs"
#End Region

    End Class

End Namespace
