Public Class Frm_About

    Private Sub Frm_About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Les valeurs viennent des propriétés de l'assembly, réglées dans MesTables.vbproj.
        Me.Text = "A propos de " & My.Application.Info.Title
        LblTitre.Text = My.Application.Info.Title
        LblVersion.Text = "Version " & My.Application.Info.Version.ToString
        LblCopyright.Text = My.Application.Info.Copyright
        LblDescription.Text = My.Application.Info.Description
    End Sub

End Class
