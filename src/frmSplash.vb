Option Compare Text
Public NotInheritable Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' When the assembly has no title, the label is filled from the assembly name.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension( _
                My.Application.Info.AssemblyName)
        End If

    End Sub

End Class
