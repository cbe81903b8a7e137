' Stand-in for ClickOnce (System.Deployment.Application), whose types Mono's System.Deployment.dll
' does not hold. A program started from its folder was not installed through ClickOnce, so it is never
' network deployed; what is only reached when deployed throws, as the real members do then.
Namespace System.Deployment.Application

    Public Class ApplicationDeployment

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidOperationException("Application identity is not set: the application was not deployed through ClickOnce.")
            End Get
        End Property

        Public Function CheckForDetailedUpdate() As UpdateCheckInfo
            Throw New InvalidOperationException("The application was not deployed through ClickOnce.")
        End Function

        Public Function Update() As Boolean
            Throw New InvalidOperationException("The application was not deployed through ClickOnce.")
        End Function
    End Class

    Public Class UpdateCheckInfo
        Public ReadOnly Property UpdateAvailable As Boolean
        Public ReadOnly Property IsUpdateRequired As Boolean
        Public ReadOnly Property MinimumRequiredVersion As Version
    End Class

    Public Class DeploymentDownloadException
        Inherits Exception
    End Class

End Namespace
