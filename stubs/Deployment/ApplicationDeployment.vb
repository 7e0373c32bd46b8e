' Stand-in for System.Deployment.Application.ApplicationDeployment (ClickOnce), which Mono does not
' ship. The program here is never installed through ClickOnce, so IsNetworkDeployed is False and
' CurrentDeployment refuses, as the real class does for a program that was not network deployed.
Namespace Global.System.Deployment.Application

    Public Class ApplicationDeployment

        Public Shared ReadOnly Property IsNetworkDeployed() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment() As ApplicationDeployment
            Get
                Throw New InvalidOperationException("Application identity is not set.")
            End Get
        End Property

        Public ReadOnly Property DataDirectory() As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CurrentVersion() As Version
            Get
                Return Nothing
            End Get
        End Property

    End Class

End Namespace
