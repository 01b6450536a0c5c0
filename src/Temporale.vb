''' <summary>
''' Navigation form for a menu of topics, where each choice either opens a topic form in place of
''' this one or shows Dialog1 over it. Topic forms go through activareform, which shows and focuses
''' the target, restores it to normal size, and then hides this form. Closing this form brings
''' notiuni back into view. Eight menu items share one handler that picks the target form from the
''' clicked item's caption.
''' </summary>
Public Class temporale
    Private Sub temporale_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is not cancelled, so this form still closes after notiuni is shown.
        notiuni.Show()
    End Sub
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        ' A minimized or maximized target is put back to normal size so that it is actually seen
        ' after Show and Focus.
        If x.WindowState <> FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        ' Hiding rather than closing keeps this form alive, so FormClosing, and with it the jump
        ' to notiuni, does not fire while moving between topics.
        Me.Hide()

    End Sub

    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub

    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Show is modeless, so this form stays usable while Dialog1 is open; several other menu
        ' items make the same call.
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

    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TactulToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, SemneDeAlteratieToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, SemneVocaliceCompuseToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click, ClasmaToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click
        Dim item As ToolStripMenuItem = sender
        ' Dispatch is by exact caption text, so changing an item's Text breaks its case, and a
        ' caption with no matching case does nothing.
        Select Case item.Text
            Case "Semne vocalice compuse"
                activareform(comp)
            Case "Clasma"
                activareform(Clasma)
            Case "Digorgonul si trigorgonul"
                activareform(digorgonul)
            Case "Glasurile bisericesti"
                activareform(glasurile)
            Case "Formulele glasurilor"
                activareform(formula)
            Case "Tactul"
                activareform(tactul)
            Case "Semne de alteratie"
                activareform(alteratie)
        End Select
    End Sub

End Class
