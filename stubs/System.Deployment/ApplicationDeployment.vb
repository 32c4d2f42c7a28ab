' Stand-in for ClickOnce deployment (System.Deployment.Application.ApplicationDeployment), which
' Mono's System.Deployment.dll lacks: only what log_errori calls. Mono loads this assembly, not
' strong-named, from the program's folder in place of its own. The version is the running
' program's, the entry assembly's.
Namespace System.Deployment.Application

    Public Class ApplicationDeployment

        Public Shared ReadOnly CurrentDeployment As New ApplicationDeployment()

        Public ReadOnly Property CurrentVersion As Version
            Get
                Return Reflection.Assembly.GetEntryAssembly().GetName().Version
            End Get
        End Property
    End Class
End Namespace
