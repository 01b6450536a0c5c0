''' <summary>
''' Grades a seven-question exercise: pressing the close button compares each ComboBox1 to ComboBox7
''' choice, in order, with the matching entry of raspunsuri and writes "corect" or "incorect" into
''' the paired label e1 to e7. The check methods share numar as the key index and toatecorecte as
''' the all-correct flag. Editing any combo box blanks its label again.
''' </summary>
Public Class exercitiul1
    Dim toatecorecte As Boolean
    Dim corectitudine As String
    ''' <summary>
    ''' Seven keys, matched by position to ComboBox1 through ComboBox7.
    ''' </summary>
    Dim raspunsuri() As String = {"Ga", "Pa", "Vu", "Ni", "Pa", "Vu", "Ga"}
    Dim numar As Integer
    Private Sub verifica(ByVal alegerea As String, ByVal textul As Label)
        ' Case and outer spaces are ignored, so " pa" matches the key "Pa".
        If Trim(alegerea.ToLower) = Trim(raspunsuri(numar).ToLower) Then
            textul.Text = "corect"
        Else
            ' One miss clears the flag for the rest of this check; only the next press sets it
            ' back to True.
            toatecorecte = False
            textul.Text = "incorect"
            ' Only wrong answers get a colour; stergetext restores black when the answer changes.
            textul.ForeColor = Color.Olive
        End If
        numar = numar + 1
    End Sub
    Private Sub inchide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles inchide.Click
        ' If any box is empty, nothing is graded and the labels keep their earlier marks.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" And ComboBox5.Text <> "" And ComboBox6.Text <> "" And ComboBox7.Text <> "" Then
            toatecorecte = True
            ' Reset before every check. Each verifica call advances numar once, so a second press
            ' without this would index past the seven keys in raspunsuri.
            numar = 0
            ' Keep these calls in ComboBox1 to ComboBox7 order, because each one uses the next
            ' entry of raspunsuri.
            verifica(ComboBox1.Text, e1)
            verifica(ComboBox2.Text, e2)
            verifica(ComboBox3.Text, e3)
            verifica(ComboBox4.Text, e4)
            verifica(ComboBox5.Text, e5)
            verifica(ComboBox6.Text, e6)
            verifica(ComboBox7.Text, e7)
            If toatecorecte = True Then
                MsgBox("Felicitari. Toate rezultatele sunt corecte")
            End If
        Else
            MsgBox("Va rugam sa selectati toate optiunile")
        End If
    End Sub
    ''' <summary>
    ''' Resets the label colour too, so an olive mark from a wrong answer does not carry over.
    ''' </summary>
    Private Sub stergetext(ByVal x As Label)
        x.Text = ""
        x.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Each combo box clears only its own label.
    ''' </summary>
    Private Sub ComboBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.TextChanged
        stergetext(e7)
    End Sub

    Private Sub ComboBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.TextChanged
        stergetext(e6)
    End Sub

    Private Sub ComboBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.TextChanged
        stergetext(e5)
    End Sub

    Private Sub ComboBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.TextChanged
        stergetext(e4)
    End Sub

    Private Sub ComboBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged
        stergetext(e3)
    End Sub

    Private Sub ComboBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        stergetext(e2)
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        stergetext(e1)
    End Sub

    Private Sub exercitiul1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
