Option Compare Text

''' <summary>
''' ヘルプ > バージョン. A new instance is shown modeless by frmMain.ShowChild without a control box, so
''' the form closes itself through OKButton or Esc.
''' </summary>
Public NotInheritable Class frmAboutBox

    Private Const システム名 As String = "事業収支計算システム「収支君」"

    ''' <summary>
    ''' Fills the labels from the assembly information. The project has no AssemblyInfo of its own, so
    ''' an empty title or product name falls back to the assembly name or the system name.
    ''' </summary>
    Private Sub frmAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ApplicationTitle As String
        With My.Application.Info
            If .Title <> "" Then
                ApplicationTitle = .Title
            Else
                ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(.AssemblyName)
            End If
            Me.Text = String.Format("{0} のバージョン情報", ApplicationTitle)
            Me.LabelProductName.Text = If(.ProductName <> "", .ProductName, ApplicationTitle)
            Me.LabelVersion.Text = String.Format("バージョン {0}", .Version.ToString)
            Me.LabelCopyright.Text = .Copyright
            Me.LabelCompanyName.Text = .CompanyName
            Me.TextBoxDescription.Text = If(.Description <> "", .Description, システム名)
        End With
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' The instance is not reused, so it is closed rather than hidden.
        Me.Close()
    End Sub

    Private Sub frmAboutBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
