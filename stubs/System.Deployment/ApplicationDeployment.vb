' Stand-in for the framework's ClickOnce assembly, which Mono ships empty. It holds only the members
' the program calls, and answers as for a program that was not installed by ClickOnce.
Namespace System.Deployment.Application

    Public Class InvalidDeploymentException
        Inherits System.SystemException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public NotInheritable Class ApplicationDeployment

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("The application was not deployed by ClickOnce.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As System.Version
            Get
                Return Nothing
            End Get
        End Property
    End Class
End Namespace
