''' <summary>
''' Acts as a menu hub: each menu click either switches to another form or shows Dialog1 without
''' blocking this form. The helper activareform does the switching by showing and focusing the
''' target, restoring it to normal size if needed, and then hiding this form. Closing this form
''' shows notiuni again.
''' </summary>
Public Class glasurile

    ''' <summary>
    ''' This runs on every close of this form, whether the user or code starts it.
    ''' </summary>
    Private Sub glasurile_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub

    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        ' Only a window that is not in the Normal state is reset, so a minimized or maximized
        ' target always reappears at its normal size.
        If x.WindowState <> FormWindowState.Normal Then x.WindowState = FormWindowState.Normal
        ' Hiding instead of closing keeps this form's instance alive and does not raise
        ' FormClosing, which would also show notiuni.
        Me.Hide()
    End Sub


    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub


    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Show does not block, and these menu items all reuse the same Dialog1 instance.
        Dialog1.Show()
    End Sub

    Private Sub GrogonulToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrogonulToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub ArgonulSiDiargonulToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArgonulSiDiargonulToolStripMenuItem.Click
        Dialog1.Show()
    End Sub


    Private Sub TonsemitontetracordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TonsemitontetracordToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub ScaraDiapazonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaraDiapazonToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub CadenţeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadenţeToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub MarturiiSiFtoraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarturiiSiFtoraleToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

  
    Private Sub SemneVocaliceSimpleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneVocaliceSimpleToolStripMenuItem1.Click
        activareform(simple)
    End Sub

    ''' <summary>
    ''' One handler serves eight menu items and picks the target form by the clicked item's Text, so
    ''' any change to a caption breaks its routing.
    ''' </summary>
    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneDeAlteratieToolStripMenuItem.Click, TactulToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, ClasmaToolStripMenuItem.Click, SemneVocaliceCompuseToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click
        ' This relies on implicit conversion from Object and throws if sender is not a
        ' ToolStripMenuItem.
        Dim item As ToolStripMenuItem = sender
        Select Case item.Text
            Case "Semne vocalice compuse"
                activareform(comp)
            Case "Semne timporale"
                activareform(temporale)
            Case "Clasma"
                activareform(Clasma)
            Case "Digorgonul si trigorgonul"
                activareform(digorgonul)
            Case "Formulele glasurilor"
                activareform(formula)
            Case "Tactul"
                activareform(tactul)
            Case "Semne de alteratie"
                activareform(alteratie)

            ' A caption that matches none of the cases ends here and does nothing, so no form
            ' opens and this form stays visible.
            Case Else

        End Select
    End Sub

End Class
