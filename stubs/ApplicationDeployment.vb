' Stand-in for ClickOnce (System.Deployment.Application), which Mono lacks, for an install from a
' file location on this machine. The program counts as installed by ClickOnce when its deployment
' manifest YleisLastu.application lies beside YleisLastu.exe: its assemblyIdentity gives the
' installed version, its deploymentProvider codebase the deployment manifest published at the
' update location (a path or file: URI). Without it CurrentDeployment refuses, as ClickOnce does.
Namespace Global.System.Deployment.Application

    Public Class InvalidDeploymentException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ApplicationDeployment
        Private ReadOnly asennettu As Xml.XmlDocument

        Private Sub New(ByVal asennettu As Xml.XmlDocument)
            Me.asennettu = asennettu
        End Sub

        ''' <summary>The deployment manifest beside YleisLastu.exe.</summary>
        Private Shared ReadOnly Property Asennustiedosto As String
            Get
                Return IO.Path.ChangeExtension(GetType(ApplicationDeployment).Assembly.Location, ".application")
            End Get
        End Property

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return IO.File.Exists(Asennustiedosto)
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                If Not IsNetworkDeployed Then Throw New InvalidDeploymentException("Ohjelmaa ei ole asennettu ClickOncella.")
                Dim asennus As New Xml.XmlDocument
                asennus.Load(Asennustiedosto)
                Return New ApplicationDeployment(asennus)
            End Get
        End Property

        Private Shared Function Versio(ByVal manifesti As Xml.XmlDocument) As Version
            Return New Version(manifesti.SelectSingleNode("//*[local-name()='assemblyIdentity']/@version").Value)
        End Function

        ''' <summary>The deployment manifest published at the update location.</summary>
        Private ReadOnly Property Päivityspaikka As String
            Get
                Dim codebase As String = asennettu.SelectSingleNode("//*[local-name()='deploymentProvider']/@codebase").Value
                If codebase.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then codebase = New Uri(codebase).LocalPath
                Return IO.Path.Combine(IO.Path.GetDirectoryName(Asennustiedosto), codebase)
            End Get
        End Property

        ''' <summary>True when the update location holds a newer version than the installed one.</summary>
        Public Function CheckForUpdate() As Boolean
            Dim julkaistu As New Xml.XmlDocument
            julkaistu.Load(Päivityspaikka)
            Return Versio(julkaistu) > Versio(asennettu)
        End Function

        ''' <summary>Copies the files of the update location's folder over those of the program's folder.</summary>
        Public Function Update() As Boolean
            Dim kansio As String = IO.Path.GetDirectoryName(Asennustiedosto)
            For Each tiedosto As String In IO.Directory.GetFiles(IO.Path.GetDirectoryName(Päivityspaikka))
                Dim kohde As String = IO.Path.Combine(kansio, IO.Path.GetFileName(tiedosto))
                ' Removed first, so that a running YleisLastu.exe keeps the file it was loaded from.
                If IO.File.Exists(kohde) Then IO.File.Delete(kohde)
                IO.File.Copy(tiedosto, kohde)
            Next
            Return True
        End Function
    End Class

End Namespace
