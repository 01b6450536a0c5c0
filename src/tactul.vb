''' <summary>
''' A Windows form whose menu items open other forms of the program, and which shows notiuni again
''' when it closes. Most items go through activareform, which brings the target form up in the
''' Normal window state and hides this form. Several items instead open Dialog1 with Show, and this
''' form stays visible. One shared handler serves eight items and picks the target form by comparing
''' the clicked item's caption text.
''' </summary>
Public Class tactul

    ''' <summary>
    ''' Hiding this form in activareform does not raise FormClosing, so notiuni is shown only when
    ''' this form really closes, not each time the user switches to another form.
    ''' </summary>
    Private Sub tactul_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub

    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        ' A minimized or maximized target is reset to Normal, so it shows at its normal size even
        ' if it was left minimized earlier.
        If x.WindowState <> FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        Me.Hide()
    End Sub

    '''''Meniu'''''
    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub
    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Dialog1 is modeless here, and these seven handlers all open the same dialog instead of
        ' separate forms.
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
    Private Sub SemneVocaliceSimpleToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles SemneVocaliceSimpleToolStripMenuItem1.Click
        activareform(simple)
    End Sub

    Private Sub SemneDeAlteratieToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SemneDeAlteratieToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click, TactulToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, SemneVocaliceCompuseToolStripMenuItem.Click, ClasmaToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, FormuleleGlasurilorToolStripMenuItem.Click
        ' Only ToolStripMenuItem clicks are wired to this handler, so the implicit conversion of
        ' sender holds.
        Dim item As ToolStripMenuItem = sender
        ' Matching is on the exact caption, so a renamed item, or a handled item whose text
        ' matches no Case, does nothing.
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
            Case "Formulele glasurilor"
                activareform(formula)
            Case "Semne de alteratie"
                activareform(alteratie)

        End Select
    End Sub
End Class
