' Plain stand-in for ClickOnce (System.Deployment.Application), which Mono lacks: the program is
' never installed from the network here, so IsNetworkDeployed is False and CurrentDeployment
' refuses, as ClickOnce does for a program not installed by it.
Namespace Global.System.Deployment.Application

    Public Class InvalidDeploymentException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ApplicationDeployment
        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("Ohjelmaa ei ole asennettu ClickOncella.")
            End Get
        End Property

        Public Function CheckForUpdate() As Boolean
            Return False
        End Function

        Public Function Update() As Boolean
            Return False
        End Function
    End Class

End Namespace
