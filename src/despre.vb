''' <summary>
''' A menu-driven navigation form: some menu items open Dialog1, and the rest pass their clicked
''' item to one shared handler, which picks a target form by the item's caption and switches to it.
''' Switching hides this form rather than closing it, and closing it shows notiuni.
''' </summary>
Public Class despre
    ''' <summary>
    ''' Shows and focuses the target and restores it if it is minimized or maximized. It then hides
    ''' this form, so only the target stays on screen.
    ''' </summary>
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        If Not x.WindowState = FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each of these seven handlers opens the same Dialog1 without blocking, whichever item was
    ''' clicked.
    ''' </summary>
    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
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

    ''' <summary>
    ''' The choice of form rests on the caption text, not on which control raised the event.
    ''' </summary>
    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClasmaToolStripMenuItem.Click, _
        DigorgonulSiTrigorgonulToolStripMenuItem.Click, _
        SemneTimporaleToolStripMenuItem1.Click, SemneVocaliceCompuseToolStripMenuItem.Click, _
        TactulToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click, SemneDeAlteratieToolStripMenuItem.Click, SemneVocaliceSimpleToolStripMenuItem1.Click
        Dim item As ToolStripMenuItem = sender
        ' Captions must match the Case strings exactly. A caption with no matching Case does
        ' nothing, since there is no Case Else; for example, clicking "Tactul" calls
        ' activareform(tactul).
        Select Case item.Text
            Case "Semne vocalice simple" : activareform(simple)
            Case "Semne vocalice compuse" : activareform(comp)
            Case "Semne timporale"
                activareform(temporale)
            Case "Clasma"
                activareform(Clasma)
            Case "Digorgonul si trigorgonul"
                activareform(digorgonul)
            Case "Glasurile bisericesti"
                activareform(glasurile)
            Case "Formulele glasurilor" : activareform(formula)
            Case "Tactul" : activareform(tactul)
            Case "Semne de alteratie" : activareform(alteratie)

        End Select
    End Sub

    ''' <summary>
    ''' Shows notiuni on every close, whatever the close reason, since e is never read.
    ''' </summary>
    Private Sub despre_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub
End Class
