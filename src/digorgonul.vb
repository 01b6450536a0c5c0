Public Class digorgonul
    Private Sub digorgonul_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form brings the notiuni form back into view; hiding this form through
        ' activareform does not raise FormClosing, so notiuni stays hidden in that case.
        notiuni.Show()

    End Sub
    ''' <summary>
    ''' Switches from this form to x: shows and focuses it, and takes it out of a minimized or
    ''' maximized state so it opens at its normal size.
    ''' </summary>
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        If x.WindowState <> FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        ' This form is hidden rather than closed, so it keeps its state and can be shown again
        ' later.
        Me.Hide()
    End Sub

    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub


    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Dialog1 is shown without hiding this form, unlike the forms opened through activareform;
        ' the next six menu items open the same dialog.
        Dialog1.Show()
    End Sub

    Private Sub GrogonulToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrogonulToolStripMenuItem.Click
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
    ''' One handler serves eight menu items and picks the target form from the clicked item's
    ''' caption.
    ''' </summary>
    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneDeAlteratieToolStripMenuItem.Click, TactulToolStripMenuItem.Click, ClasmaToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, SemneVocaliceCompuseToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, GlasurileBisericeştiToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click
        ' The sender is always one of the menu items in the Handles list, so the implicit cast to
        ' ToolStripMenuItem succeeds.
        Dim item As ToolStripMenuItem = sender
        ' The caption must match a Case string exactly; any caption with no matching Case falls
        ' through, and nothing happens.
        Select Case item.Text


            Case "Semne vocalice compuse"
                activareform(comp)
            Case "Semne timporale"
                activareform(temporale)
            Case "Clasma"
                activareform(Clasma)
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
