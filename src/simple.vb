''' <summary>
''' Acts as a navigation hub whose buttons open exercise forms alongside it, while most menu items
''' open lesson forms and hide this one. The remaining menu items all show Dialog1 without hiding
''' anything. Both opening helpers make the target visible, give it focus and restore it from a
''' minimized or maximized state. Closing this form shows notiuni, so that form becomes the way
''' back.
''' </summary>
Public Class simple

    ''' <summary>
    ''' Runs whenever this form closes, for any reason, so notiuni is made visible as this one goes
    ''' away.
    ''' </summary>
    Private Sub simple_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub

    ''' <summary>
    ''' Brings a form up next to this one: Show makes it visible, Focus activates it, and the state
    ''' check returns a minimized or maximized window to normal size. This form stays visible,
    ''' unlike with activareform.
    ''' </summary>
    Private Sub activare(ByVal x As Form)
        x.Show()
        x.Focus()
        If x.WindowState <> FormWindowState.Normal Then x.WindowState = FormWindowState.Normal
    End Sub
    Private Sub exerc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exerc1.Click
        activare(exercitiul1)
    End Sub

    Private Sub exerc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exerc2.Click
        activare(exer2)
    End Sub

    Private Sub exerc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exerc3.Click
        activare(exer3)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        activare(exer4)
    End Sub


    ''' <summary>
    ''' Same sequence as activare, then hides this form. Hiding does not raise FormClosing, so
    ''' notiuni is not shown at this point.
    ''' </summary>
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        If x.WindowState <> FormWindowState.Normal Then x.WindowState = FormWindowState.Normal
        Me.Hide()
    End Sub

    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub

    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Shows Dialog1 modelessly, so this form stays usable while it is open; several other menu
        ' topics lead to the same dialog.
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
    ''' One handler serves eight menu items and picks the lesson form by the clicked item's visible
    ''' Text. Each Case string must equal that text exactly, and a click whose text matches no Case
    ''' does nothing.
    ''' </summary>
    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneDeAlteratieToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, TactulToolStripMenuItem.Click, ClasmaToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, SemneVocaliceCompuseToolStripMenuItem.Click
        ' sender is always one of the items listed in Handles, so converting it from Object to
        ' ToolStripMenuItem holds.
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
            Case "Formulele glasurilor"
                activareform(formula)
            Case "Tactul"
                activareform(tactul)
            Case "Semne de alteratie"
                activareform(alteratie)

        End Select
    End Sub

End Class
