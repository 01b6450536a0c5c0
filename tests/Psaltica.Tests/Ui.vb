''' <summary>
''' What the tests share: the program's forms as My.Forms makes them, letting their events run, and
''' answering the modal message boxes that the program opens (MsgBox and MessageBox wait for one).
''' </summary>
Friend Module Ui

    Friend Function Forms() As Psaltica.My.MyProject.MyForms
        Return Psaltica.My.MyProject.Forms
    End Function

    Friend Sub Pump()
        For i As Integer = 1 To 3
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Runs the action and answers the message box that it opens with the button captioned reply, or
    ''' closes the box when no such button is named. Returns the box's message, Nothing if none opened.
    ''' </summary>
    Friend Function Answer(ByVal action As Action, Optional ByVal reply As String = Nothing) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = "MessageBoxForm")
                If box Is Nothing Then Return
                timer.Stop()
                message = box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                Dim button As Button = box.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = reply)
                If button Is Nothing Then box.Close() Else button.PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Pump()
        Return message
    End Function

    ''' <summary>Picks the note from the box's own list, so a note the box does not offer fails.</summary>
    Friend Sub Pick(ByVal box As ComboBox, ByVal note As String)
        Dim index As Integer = box.Items.IndexOf(note)
        Assert.That(index, [Is].GreaterThanOrEqualTo(0), box.Name & " does not offer " & note)
        box.SelectedIndex = index
    End Sub

End Module

''' <summary>Every fixture starts with no form of the program open.</summary>
Public MustInherit Class FormTest

    <TearDown>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
    End Sub

End Class
