' Stand-in for ClickOnce's System.Deployment.Application (not in Mono): it behaves as on a machine
' where the program was not installed through ClickOnce, so CurrentDeployment always throws.
Namespace System.Deployment.Application

    Public Class ApplicationDeployment

        Public ReadOnly Property CurrentVersion As Version

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("La aplicación no fue instalada con ClickOnce.")
            End Get
        End Property

    End Class

    Public Class InvalidDeploymentException
        Inherits InvalidOperationException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

    End Class

End Namespace
