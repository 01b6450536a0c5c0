Public Class final

    ''' <summary>
    ''' The title and version come from the assembly, so they follow the project's settings.
    ''' </summary>
    Private Sub final_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        titlu.Text = My.Application.Info.Title
        versiune.Text = "Versiunea " & My.Application.Info.Version.ToString
    End Sub

    Private Sub inchide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inchide.Click
        Me.Close()
    End Sub

End Class
