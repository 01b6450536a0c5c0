''' <summary>
''' Checks eight combo box picks against the fixed list in raspunsuri and marks each beside it in a
''' label. Clicking inchide first requires every box to be non-empty, then runs verifica once per
''' box. Each call consumes the next array entry, so the order of those calls alone decides which
''' answer each box is judged against. Changing a box clears its label through stergetext, so old
''' marks do not linger after an edit.
''' </summary>
Public Class compuse3
    Dim toatecorecte As Boolean 'verifica daca toate rezultatele sunt care trebuie
    Dim corectitudine As String
    ''' <summary>
    ''' The entries pair by position with the calls in inchide_Click: index 0 is ComboBox1, index 3
    ''' is ComboBox5 and index 7 is ComboBox9.
    ''' </summary>
    Dim raspunsuri() As String = {"Ni", "Pa", "Ni", "Ni", "Ga", "Ni", "Di", "Ni"}
    Dim numar As Integer


    ''' <summary>
    ''' Compares one pick with raspunsuri(numar), ignoring case and outer spaces, then advances numar, so
    ''' each call takes the next expected note.
    ''' </summary>
    Private Sub verifica(ByVal alegerea As String, ByVal textul As Label)
        If Trim(alegerea.ToLower) = Trim(raspunsuri(numar).ToLower) Then
            textul.Text = "corect"
        Else
            ' A single miss clears the flag for the whole check, so the congratulation at the end
            ' needs all eight to match.
            toatecorecte = False
            textul.Text = "incorect"
            textul.ForeColor = Color.Olive
        End If
        numar += 1
    End Sub

    Private Sub inchide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inchide.Click
        ' Only emptiness is tested, so text typed outside the list still reaches verifica and is
        ' marked incorrect.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox8.Text <> "" And ComboBox6.Text <> "" And ComboBox5.Text <> "" And ComboBox9.Text <> "" And ComboBox7.Text <> "" Then
            toatecorecte = True
            ' Reset on every click; without it a second check would read past the eight entries of
            ' raspunsuri.
            numar = 0
            verifica(ComboBox1.Text, e1)
            verifica(ComboBox2.Text, e2)
            verifica(ComboBox3.Text, e3)
            ' ComboBox4 has no call, so ComboBox5 takes index 3; swapping any two calls would
            ' shift every later answer.
            verifica(ComboBox5.Text, e5)
            verifica(ComboBox6.Text, e6)
            verifica(ComboBox7.Text, e7)
            verifica(ComboBox8.Text, e8)
            verifica(ComboBox9.Text, e9)
            If toatecorecte = True Then
                MsgBox("Felicitari. Toate rezultatele sunt corecte")
            End If
        Else
            MsgBox("Va rugam sa selectati toate optiunile", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub stergetext(ByVal x As Label)
        x.Text = ""
        ' This is where olive goes back to black, because verifica sets a colour only on a
        ' mismatch.
        x.ForeColor = Color.Black
    End Sub

   
    Private Sub ComboBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.TextChanged
        stergetext(e9)
    End Sub

    Private Sub ComboBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.TextChanged
        stergetext(e8)
    End Sub

    Private Sub ComboBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.TextChanged
        stergetext(e7)
    End Sub

    Private Sub ComboBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.TextChanged
        stergetext(e6)
    End Sub

    Private Sub ComboBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.TextChanged
        stergetext(e5)
    End Sub

  
    Private Sub ComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged
        stergetext(e3)
    End Sub

    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        stergetext(e2)
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        stergetext(e1)
    End Sub


    Private Sub compuse3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
