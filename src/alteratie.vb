' Navigation form for a set of lesson windows: each menu choice either switches to another form
' through activareform, which brings the target up and hides this one, or opens Dialog1 alongside
' this form. Closing this form makes notiuni visible again.
Imports System.Windows.Forms

Public Class alteratie
    ''' <summary>
    ''' Closing here reopens notiuni, so the user lands back on that form.
    ''' </summary>
    Private Sub alteratie_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub
    ''' <summary>
    ''' The target is shown, focused and set back to Normal if it was minimized or maximized, all
    ''' before this form hides. That way one of the two forms stays on screen throughout.
    ''' </summary>
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        If x.WindowState <> FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        Me.Hide()
    End Sub

    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub

    ''' <summary>
    ''' Dialog1 is opened with Show, not through activareform, so this form stays visible behind it;
    ''' the handlers below follow the same pattern.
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
    ''' A single handler serves nine menu items and picks the target form from the clicked item's
    ''' caption.
    ''' </summary>
    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneDeAlteratieToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, TactulToolStripMenuItem.Click, SemneVocaliceCompuseToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, ClasmaToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click, SemneVocaliceSimpleToolStripMenuItem1.Click

        ' This assignment expects every sender wired to this handler to be a ToolStripMenuItem.
        Dim item As ToolStripMenuItem = sender
        ' Captions are matched exactly, so a caption with no matching Case does nothing when
        ' clicked.
        Select Case item.Text

            Case "Semne vocalice simple"
                activareform(simple)

            Case "Semne vocalice compuse"
                activareform(comp)

            Case "Semne timporale"
                activareform(temporale)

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

        End Select

    End Sub

End Class
