' Fills the splash form's title and version labels from the application's assembly information
' when the form loads.
Imports System.Reflection

Partial Public NotInheritable Class splscreen

    Private Sub splscreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Version.Text is used as its own format string, so its {0} and {1} placeholders take the
        ' major and minor numbers.
        Version.Text = String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
    End Sub

End Class
