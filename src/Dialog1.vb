Public Class Dialog1

    ''' <summary>
    ''' The notice is shown modelessly, so OK only closes it; the lesson behind it stays as it was.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
