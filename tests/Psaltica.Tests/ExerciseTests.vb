''' <summary>
''' The exercises that hang off the two lessons of vocal signs: each opens from its lesson's button
''' and checks the picks under its signs.
''' </summary>
<TestFixture>
Public Class ExerciseTests
    Inherits FormTest

    ''' <summary>
    ''' Compared with the message text Check returns, so it must match the exercises' congratulation
    ''' character for character.
    ''' </summary>
    Private Const Bravo As String = "Felicitari. Toate rezultatele sunt corecte"

    ''' <summary>Each exercise: the lesson button that opens it, its boxes and the notes its signs lead to.</summary>
    Private Shared ReadOnly Exercises As Object()() = {
        New Object() {"simple", "exerc1", "exercitiul1", "1234567", "Ga Pa Vu Ni Pa Vu Ga"},
        New Object() {"simple", "exerc2", "exer2", "12345", "Ni Pa Vu Ga Pa"},
        New Object() {"simple", "exerc3", "exer3", "12345", "Di Ke Zo Vu Ga"},
        New Object() {"simple", "Button1", "exer4", "12345", "Ke Zo Vu Ga Vu"},
        New Object() {"comp", "exerc1", "compuse1", "12345", "Ni Vu Ke Vu Di"},
        New Object() {"comp", "exerc2", "compuse2", "12345789", "Ni Vu Pa Ga Vu Ga Ni' Ni'"},
        New Object() {"comp", "exerc3", "compuse3", "12356789", "Ni Pa Ni Ni Ga Ni Di Ni"},
        New Object() {"comp", "Button1", "compuse4", "12345", "Pa Ke Vu Zo Ga"}}

    ''' <summary>
    ''' n is one character from a row's box digits, so "7" finds ComboBox7 among the form's
    ''' top-level controls.
    ''' </summary>
    Private Shared Function Box(ByVal exercise As Form, ByVal n As Char) As ComboBox
        Return exercise.Controls("ComboBox" & n)
    End Function

    Private Shared Function Mark(ByVal exercise As Form, ByVal n As Char) As Label
        Return exercise.Controls("e" & n)
    End Function

    ''' <summary>
    ''' Returns the message box text that inchide produced, or Nothing when the exercise showed no
    ''' box.
    ''' </summary>
    Private Shared Function Check(ByVal exercise As Form) As String
        Return Answer(Sub() CType(exercise.Controls("inchide"), Button).PerformClick())
    End Function

    <Test>
    Public Sub EachExerciseOpensFromItsLessonAndPickedRightMarksEverySignCorect()
        For Each row In Exercises
            ' CallByName reads the My.Forms property named in the row; the visibility assertion
            ' holds only if the lesson's button showed this same default instance.
            Dim lesson As Form = CallByName(Forms, row(0), CallType.Get)
            lesson.Show()
            CType(lesson.Controls(row(1)), Button).PerformClick()
            Pump()
            Dim exercise As Form = CallByName(Forms, row(2), CallType.Get)
            Assert.That(exercise.Visible, row(2))
            ' Digits and notes pair by position; for compuse2, box string 12345789 skips 6, so
            ' index 5 sends Ga to ComboBox7 and index 7 sends Ni' to ComboBox9.
            Dim boxes As String = row(3)
            Dim notes() As String = CStr(row(4)).Split(" "c)
            For i As Integer = 0 To boxes.Length - 1
                Pick(Box(exercise, boxes(i)), notes(i))
            Next
            Assert.That(Check(exercise), [Is].EqualTo(Bravo), row(2))
            ' Every box listed for the row must carry its own corect mark, not just produce the
            ' congratulation.
            For Each n As Char In boxes
                Assert.That(Mark(exercise, n).Text, [Is].EqualTo("corect"), row(2) & " e" & n)
            Next
        Next
    End Sub

    <Test>
    Public Sub AWrongPickIsMarkedAloneAnEmptyPickIsAskedForAndAChangedPickLosesItsMark()
        Dim exercise As Psaltica.exer2 = Forms.exer2
        exercise.Show()
        Dim notes() As String = {"Ni", "Pa", "Vu", "Ga", "Pa"}
        ' Only boxes 1 to 4 are filled, so the empty ComboBox5 brings the prompt and no mark is
        ' written.
        For i As Integer = 1 To 4
            Pick(Box(exercise, CChar(CStr(i))), notes(i - 1))
        Next
        Assert.That(Check(exercise), [Is].EqualTo("Va rugam sa selectati toate optiunile"))
        Assert.That({exercise.e1, exercise.e2, exercise.e3, exercise.e4, exercise.e5}.All(Function(e) e.Text.Trim = ""))

        Pick(exercise.ComboBox5, "Pa")
        ' Ga misses exer2's key at index 1, while the other four picks match.
        Pick(exercise.ComboBox2, "Ga")
        ' A miss means no message box opens, so Answer returns Nothing.
        Assert.That(Check(exercise), [Is].Null)
        Assert.That(exercise.e2.Text, [Is].EqualTo("incorect"))
        Assert.That(exercise.e2.ForeColor, [Is].EqualTo(Drawing.Color.Olive))
        Assert.That({exercise.e1, exercise.e3, exercise.e4, exercise.e5}.All(Function(e) e.Text = "corect" And e.ForeColor <> Drawing.Color.Olive))

        ' Re-picking fires TextChanged, which blanks e2 and restores Black before the next check.
        Pick(exercise.ComboBox2, "Pa")
        Assert.That(exercise.e2.Text, [Is].Empty)
        Assert.That(exercise.e2.ForeColor, [Is].EqualTo(Drawing.Color.Black))
        Assert.That(Check(exercise), [Is].EqualTo(Bravo))
    End Sub

End Class
