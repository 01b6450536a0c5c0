''' <summary>
''' Navigation form that opens other forms from its buttons and menu items, and shows notiuni again
''' when it closes. The exercise buttons go through activare, which brings the target form forward
''' and leaves this form visible. Most menu items go through activareform, which does the same and
''' then hides this form. One shared handler serves several menu items and picks the target form
''' from the clicked item's caption text. Several other menu items all open Dialog1. Hiding this
''' form matters: only a real close raises FormClosing, which brings notiuni back.
''' </summary>
Public Class comp
    'activare form
    Private Sub activare(ByVal x As Form)
        x.Show()
        x.Focus()

        If (x.WindowState <> FormWindowState.Normal) Then
            x.WindowState = FormWindowState.Normal
        End If
    End Sub
    ''' <summary>
    ''' This runs each time the form is closed, including through the window's close box. It does
    ''' not run when activareform only hides the form.
    ''' </summary>
    Private Sub comp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        notiuni.Show()
    End Sub

    Private Sub exerc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exerc1.Click
        activare(compuse1)
    End Sub

    Private Sub exerc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exerc2.Click
        activare(compuse2)
    End Sub

    Private Sub exerc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exerc3.Click
        activare(compuse3)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        activare(compuse4)
    End Sub
    ''' <summary>
    ''' These are the same steps as in activare, followed by hiding this form. Hide does not raise
    ''' FormClosing, so notiuni is not shown on this path.
    ''' </summary>
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()

        If (x.WindowState <> FormWindowState.Normal) Then
            x.WindowState = FormWindowState.Normal
        End If
        Me.Hide()
    End Sub

    Private Sub NotiuniGeneraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotiuniGeneraleToolStripMenuItem.Click
        activareform(despre)
    End Sub

    Private Sub SemneConsonanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SemneConsonanteToolStripMenuItem.Click
        ' Show opens the dialog non-modally, so this form stays usable while Dialog1 is open. Each
        ' of these menu items opens the same dialog.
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

    Private Sub SemneDeAlteratieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TactulToolStripMenuItem.Click, DigorgonulSiTrigorgonulToolStripMenuItem.Click, FormuleleGlasurilorToolStripMenuItem.Click, GlasurileBisericeştiToolStripMenuItem.Click, ClasmaToolStripMenuItem.Click, SemneVocaliceCompuseToolStripMenuItem.Click, SemneTimporaleToolStripMenuItem1.Click, SemneDeAlteratieToolStripMenuItem.Click
        ' The assignment relies on sender being a ToolStripMenuItem, and every entry in the
        ' Handles list is a menu item.
        Dim item As ToolStripMenuItem = sender
        ' The choice depends on the exact caption text. An item whose Text matches none of the
        ' cases does nothing when clicked, so changing a caption here also changes which form, if
        ' any, it opens.
        Select Case item.Text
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
