''' <summary>
''' Opens external web pages in the default browser when link labels or pictures are clicked, and
''' shows notiuni when the form closes. Each click handler calls one of three VisitLink routines.
''' Each routine marks its labels visited, then starts the page with Process.Start. Any exception is
''' caught in the handler and reported in a message box.
''' </summary>
Public Class bibliografie

    Sub VisitLink2()
        ' Both labels are marked, since the shared handler opens this page from either one.
        LinkLabel3.LinkVisited = True
        LinkLabel4.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.sophia.ro")
    End Sub

    ''' <summary>
    ''' Only LinkLabel1 is marked, though LinkLabel2 and PictureBox10 also reach this routine.
    ''' </summary>
    Sub VisitLink()
        LinkLabel1.LinkVisited = True
        ' Process.Start hands the address to the shell; failures throw to the calling handler.
        System.Diagnostics.Process.Start("http://www.librariasophia.ro/cartea-carte/1775-teoria-muzicii-psaltice-pentru-seminariile-teologice-si-scolile-de-cantareti-ionascu-stelian-pr.-lect.-dr..html")
    End Sub

    Sub VisitLink3()
        LinkLabel5.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.librariasophia.ro/cartea-carte/99-gramatica-muzicii-psaltice-lungu-nicolae-prof.-costea-grigore-pr.-prof.-croitoru-ion-prof..html")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked
        Try
            VisitLink()
        Catch ex As Exception
            MessageBox.Show("Nu pot deschide pagina")
        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked, LinkLabel4.LinkClicked
        Try
            VisitLink2()
        Catch ex As Exception
            MessageBox.Show("Nu pot deschide pagina")
        End Try
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Try
            VisitLink()
        Catch ex As Exception
            MessageBox.Show("Nu pot deschide pagina")
        End Try
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Try
            VisitLink3()
        Catch ex As Exception
            MessageBox.Show("Nu pot deschide pagina")
        End Try
    End Sub

    Private Sub inchide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inchide.Click
        ' Close raises FormClosing, which already shows notiuni; this Show repeats it.
        Me.Close()
        notiuni.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' LinkLabel5 gets marked visited here too, because VisitLink3 sets it whatever the
            ' caller.
            VisitLink3()
        Catch ex As Exception
            MessageBox.Show("Nu pot deschide pagina")
        End Try
    End Sub

    Private Sub bibliografie_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        notiuni.Show()
    End Sub
End Class
