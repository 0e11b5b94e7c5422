' Stand-in for System.Deployment.Application (ClickOnce). ClickOnce does not exist here: a program
' started from a folder is not network deployed, so IsNetworkDeployed is False and the rest refuses.
Namespace System.Deployment.Application

    Public NotInheritable Class ApplicationDeployment

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                ' This stub throws InvalidOperationException, unlike ClickOnce, which throws
                ' InvalidDeploymentException when the program is not network deployed.
                Throw New InvalidOperationException("Application identity is not set.")
            End Get
        End Property

        Public Function CheckForDetailedUpdate() As UpdateCheckInfo
            Throw New InvalidOperationException("Application identity is not set.")
        End Function

        Public Function Update() As Boolean
            Throw New InvalidOperationException("Application identity is not set.")
        End Function

    End Class

    Public Class UpdateCheckInfo

        Private Sub New()
        End Sub

        Public ReadOnly Property UpdateAvailable As Boolean
        Public ReadOnly Property IsUpdateRequired As Boolean
        Public ReadOnly Property MinimumRequiredVersion As Version

    End Class

    Public Class DeploymentDownloadException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

    End Class

End Namespace
