''' <summary>
''' A navigation form whose menu items open other topic forms. Most items go through activareform,
''' which brings the target window up at normal size and then hides this form. Several items open
''' Dialog1 instead and leave this form visible. Closing this form brings notiuni back into view.
''' </summary>
Public Class formula


    ''' <summary>
    ''' Only a real close reaches this handler, because activareform hides this form rather than
    ''' closing it.
    ''' </summary>
    Private Sub formula_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub

    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        ' The window state is reset so that a target left minimized or maximized reopens at its
        ' normal size.
        If x.WindowState <> FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        ' Hiding instead of closing keeps this instance alive for a later return and avoids
        ' running the FormClosing handler.
        Me.Hide()
    End Sub

    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub

    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Unlike activareform, this keeps this form visible, and the next six handlers behave the
        ' same way.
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
    ''' One handler serves eight menu items and picks the target form by the clicked item's Text.
    ''' The match is exact and case-sensitive: the Text "Clasma" opens Clasma, while a Text matching
    ''' no Case does nothing.
    ''' </summary>
    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneDeAlteratieToolStripMenuItem.Click, SemneVocaliceCompuseToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, ClasmaToolStripMenuItem.Click, TactulToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, GlasurileBisericeştiToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click
        ' Every event listed in Handles comes from a ToolStripMenuItem, so this conversion holds
        ' for each sender.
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
            Case "Glasurile bisericesti"
                activareform(glasurile)
            Case "Tactul"
                activareform(tactul)
            Case "Semne de alteratie"
                activareform(alteratie)

        End Select
    End Sub

End Class
