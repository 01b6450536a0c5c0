Public Class compuse2

    Dim toatecorecte As Boolean ' instrumentul "toatecorecte" foloseste la testarea rezultatului 
    ' 1. daca toate rezultatele sunt corecte atunci "toatecorecte" trece pe true si se va afisa rezultatul
    '    "felicitari. Toate rezultatele sunt corecte".
    '2. daca un rezultat este gresit atunci "toatecorecte" trece pe false

    Dim corectitudine As String

    ''' <summary>
    ''' Expected answers in checking order: index 0 goes with ComboBox1, then ComboBox2, 3, 4, 5, 7,
    ''' 8 and 9, so index 5 is ComboBox7 and index 7 is ComboBox9.
    ''' </summary>
    Dim raspunsuri() As String = {"Ni", "Vu", "Pa", "Ga", "Vu", "Ga", "Ni'", "Ni'"} 'acest utilaj va lua ca valoare fiecare 
    'rezultat

    Dim numar As Integer      'Acest utilaj este folosit pentru a selecta pe rand fiecare element al matricei de la 
    'pozitia 0 la maxim pozitia 7

    Private Sub verifica(ByVal alegerea As String, ByVal textul As Label)
        ' Case and surrounding spaces are ignored, so a typed "ni' " matches "Ni'".
        If Trim(alegerea.ToLower) = Trim(raspunsuri(numar).ToLower) Then
            textul.Text = "corect"

        Else
            toatecorecte = False
            textul.Text = "incorect"
            textul.ForeColor = Color.Olive

        End If
        ' Each call moves to the next expected answer, so the calls must follow the order of raspunsuri.
        numar = numar + 1

    End Sub

    Private Sub inchide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles inchide.Click
        If ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" And ComboBox8.Text <> "" And ComboBox5.Text <> "" And ComboBox9.Text <> "" And ComboBox7.Text <> "" Then
            'Daca selectam toate optiunile atunci toatecorecte=true ceea ce ne va permite sa afisam textul"felicitari. Tot ce ai 
            'ales este corect"
            toatecorecte = True
            ' Restart at the first answer on every click; without this a second check would read
            ' past index 7.
            numar = 0
            verifica(ComboBox1.Text, e1)
            verifica(ComboBox2.Text, e2)
            verifica(ComboBox3.Text, e3)
            verifica(ComboBox4.Text, e4)
            verifica(ComboBox5.Text, e5)
            verifica(ComboBox7.Text, e7)
            verifica(ComboBox8.Text, e8)
            verifica(ComboBox9.Text, e9)
            ' toatecorecte stays True only if none of the eight calls found a mismatch.
            If toatecorecte Then
                MsgBox("Felicitari. Toate rezultatele sunt corecte")
            End If

        Else : MsgBox("Va rugam sa selectati toate optiunile", MsgBoxStyle.Critical)

        End If
    End Sub

    ''' <summary>
    ''' Runs whenever an answer changes, so an old mark and its olive colour never stay beside a new
    ''' choice.
    ''' </summary>
    Private Sub stergetext(ByVal x As Windows.Forms.Label)

        x.Text = ""
        x.ForeColor = Color.Black

    End Sub


    Private Sub ComboBox9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox9.TextChanged
        stergetext(Me.e9)
    End Sub

    Private Sub ComboBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox8.TextChanged
        stergetext(Me.e8)
    End Sub

    Private Sub ComboBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.TextChanged
        stergetext(Me.e7)
    End Sub

    Private Sub ComboBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.TextChanged
        stergetext(Me.e5)
    End Sub

    Private Sub ComboBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.TextChanged
        stergetext(Me.e4)
    End Sub

    Private Sub ComboBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged
        stergetext(Me.e3)
    End Sub

    Private Sub ComboBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        stergetext(Me.e2)
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        stergetext(Me.e1)
    End Sub

    Private Sub compuse2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
