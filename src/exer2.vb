''' <summary>
''' Marks each of five note picks corect or incorect against a fixed key and praises a fully correct
''' set. inchide_Click refuses to grade until every box has a value, then restarts the key index and
''' the all-correct flag before calling verifica once per box in box order. Every TextChanged
''' handler blanks its box's label, so no verdict outlives the pick it judged.
''' </summary>
Public Class exer2
    Dim toatecorecte As Boolean
    ''' <summary>
    ''' Answer key by position: entry n is the note that the sign above ComboBox n+1 leads to,
    ''' counted from Ni in Label8.
    ''' </summary>
    Dim raspunsuri() As String = {"Ni", "Pa", "Vu", "Ga", "Pa"}
    ''' <summary>
    ''' Shared with verifica, which reads raspunsuri at this index and then moves it on by one.
    ''' </summary>
    Dim numar As Integer
    Private Sub verifica(ByVal alegerea As String, ByVal textul As Label)
        ' Example: choosing Ga in ComboBox2 compares "ga" with "pa" at index 1 and marks e2
        ' incorect.
        If Trim(alegerea.ToLower) = Trim(raspunsuri(numar).ToLower) Then
            textul.Text = "corect"
        Else
            toatecorecte = False
            textul.Text = "incorect"
            textul.ForeColor = Color.Olive
        End If
        numar = numar + 1
    End Sub
    Private Sub inchide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles inchide.Click
        ' Checked before numar and toatecorecte are reset, so a refused check changes nothing.
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" And ComboBox5.Text <> "" Then
            toatecorecte = True
            numar = 0
            verifica(ComboBox1.Text, e1)
            verifica(ComboBox2.Text, e2)
            verifica(ComboBox3.Text, e3)
            verifica(ComboBox4.Text, e4)
            verifica(ComboBox5.Text, e5)
            If toatecorecte = True Then
                MsgBox("Felicitari. Toate rezultatele sunt corecte")
            End If
        Else
            MsgBox("Va rugam sa selectati toate optiunile")
        End If
    End Sub
    Private Sub stergetext(ByVal x As Label)
        x.Text = ""
        ' Resets the Olive an incorect mark set, because a corect mark keeps whatever colour is
        ' present.
        x.ForeColor = Color.Black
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
End Class
