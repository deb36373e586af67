Imports System.Reflection
Imports System.Xml

Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LocStr As String, LocStrC As String, Doc As XmlDocument

        LocStr = _
        Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & _
        My.Application.Info.CompanyName & "\" & _
        My.Application.Info.AssemblyName

        LocStrC = _
        Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

        Doc = New XmlDocument

        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension _
                (My.Application.Info.AssemblyName)
        End If

        Doc.Load(Application.ExecutablePath & ".manifest")
        ' Takes the document's second top-level node, then its first child's version attribute;
        ' this runs before On Error Resume Next, so a missing manifest or another node layout
        ' raises an error from the handler.
        Version.Text = Doc.ChildNodes.Item(1).ChildNodes.Item(0). _
        Attributes.GetNamedItem("version").Value

        Copyright.Text = My.Application.Info.Copyright
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(LocStr & "\EkaKerta.txt") _
            Then My.Computer.FileSystem.DeleteFile(LocStr & "\EkaKerta.txt")

    End Sub

End Class
