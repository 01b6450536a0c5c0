Public Class Clasma
    ''' <summary>
    ''' The lesson that opened this one hid itself, so any close brings the chapter list back.
    ''' </summary>
    Private Sub Clasma_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub
End Class
