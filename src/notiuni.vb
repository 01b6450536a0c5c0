''' <summary>
''' A menu form whose buttons open other forms of the program by their default instances. Most
''' buttons go through activareform, which brings the target form forward in its normal window state
''' and hides this menu. The pauze, consonant, glas1 to glas8 and ftorale buttons all show Dialog1,
''' and Button10 shows final, in both cases leaving the menu visible. Closing the menu, from inchide
''' or the window itself, always passes through a Yes/No confirmation in FormClosing.
''' </summary>
Public Class notiuni

    ''' <summary>
    ''' Show makes the form visible, Focus moves input to it, and the WindowState check restores it
    ''' if it was left minimized or maximized, since Show alone would not. The menu is hidden rather
    ''' than closed, so no close confirmation appears and the menu stays alive to be shown again.
    ''' </summary>
    Private Sub activareform(ByVal x As Form)
        x.Show()
        x.Focus()
        If x.WindowState <> FormWindowState.Normal Then
            x.WindowState = FormWindowState.Normal
        End If
        Me.Hide()
    End Sub

    Private Sub semne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles semne.Click
        ' Unlike activareform, this neither focuses simple nor restores its window state, so a
        ' minimized simple stays minimized while the menu disappears.
        simple.Show()
        Me.Hide()
    End Sub

    Private Sub inchide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inchide.Click
        ' Close raises FormClosing, so the confirmation prompt below decides whether the form
        ' really closes.
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        activareform(despre)
    End Sub

    Private Sub compuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles compuse.Click
        activareform(comp)
    End Sub

    Private Sub timp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timp.Click
        activareform(temporale)
    End Sub

    Private Sub pauze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pauze.Click
        ' Dialog1 opens modelessly next to the visible menu, and repeated clicks reuse the same
        ' default instance.
        Dialog1.Show()
    End Sub

    Private Sub tact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tact.Click
        activareform(tactul)
    End Sub

    Private Sub glasuri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glasuri.Click
        activareform(glasurile)
    End Sub

    Private Sub alteratie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butonalteratie.Click
        activareform(alteratie)
    End Sub

    Private Sub consonant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles consonant.Click
        Dialog1.Show()
    End Sub

    Private Sub glas8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas8.Click
        Dialog1.Show()
    End Sub

    Private Sub glas4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas4.Click
        Dialog1.Show()
    End Sub

    Private Sub glas1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas1.Click
        Dialog1.Show()
    End Sub

    Private Sub glas5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas5.Click
        Dialog1.Show()
    End Sub

    Private Sub glas2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas2.Click
        Dialog1.Show()
    End Sub

    Private Sub glas6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas6.Click
        Dialog1.Show()
    End Sub

    Private Sub glas3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas3.Click
        Dialog1.Show()
    End Sub

    Private Sub glas7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles glas7.Click
        Dialog1.Show()
    End Sub

    Private Sub ftorale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftorale.Click
        Dialog1.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' final is shown without hiding the menu, unlike the activareform targets.
        final.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        activareform(bibliografie)
    End Sub

    Private Sub notiuni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any answer other than Yes cancels the close, and the menu stays open.
        If ((MsgBox _
              ("Doriti sa inchideti aplicatia ?", MsgBoxStyle.YesNo, "Confirmare")) <> MsgBoxResult.Yes) _
        Then
            e.Cancel = True
        End If
    End Sub

End Class
