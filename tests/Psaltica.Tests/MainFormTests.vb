<Assembly: Apartment(Threading.ApartmentState.STA)>
<Assembly: LevelOfParallelism(1)>

''' <summary>
''' The chapter list (notiuni) and what opens beside it: the notice, the about window, the close.
''' </summary>
<TestFixture>
Public Class MainFormTests
    Inherits FormTest

    <Test>
    Public Sub MainFormOpensWithItsChapterButtons()
        Dim main As Psaltica.notiuni = Forms.notiuni
        main.Show()
        Pump()
        Assert.That(main.Visible)
        ' Trimmed captions with SupersetOf let the form carry extra buttons or padded captions.
        Dim captions = main.Controls.OfType(Of Button).Select(Function(b) b.Text.Trim).ToList
        Assert.That(captions, [Is].SupersetOf({"Notiuni generale", "Semne vocalice simple", "Semne vocalice compuse", "Semne timporale", "Tactul", "Glasurile bisericeşti", "Bibliografie", "Despre", "Inchide"}))
    End Sub

    <Test>
    Public Sub UnwrittenChapterShowsTheNoticeAndOkClosesIt()
        Dim main As Psaltica.notiuni = Forms.notiuni
        main.Show()
        main.pauze.PerformClick()
        Pump()
        Dim notice As Psaltica.Dialog1 = Forms.Dialog1
        ' The notice opens beside the chapter list, so both must be visible at once.
        Assert.That(notice.Visible And main.Visible)
        Assert.That(notice.Label1.Text, Does.Contain("nu este scris"))
        notice.OK_Button.PerformClick()
        Pump()
        ' Closing a form shown modelessly disposes it, which IsDisposed confirms.
        Assert.That(notice.IsDisposed)
        Assert.That(main.Visible)
    End Sub

    <Test>
    Public Sub DespreShowsTheAboutWindowBesideTheMenu()
        Dim main As Psaltica.notiuni = Forms.notiuni
        main.Show()
        main.Button10.PerformClick()
        Pump()
        Dim about As Psaltica.final = Forms.final
        ' The about window is also modeless; the main form stays shown behind it.
        Assert.That(about.Visible And main.Visible)
        Assert.That(about.titlu.Text, [Is].EqualTo("Psaltica"))
        Assert.That(about.versiune.Text, Does.Contain("1.0.0"))
        about.inchide.PerformClick()
        Pump()
        Assert.That(about.IsDisposed)
    End Sub

    <Test>
    Public Sub InchideAsksAndOnlyYesCloses()
        Dim main As Psaltica.notiuni = Forms.notiuni
        main.Show()
        ' No must leave notiuni open; Answer still returns the confirmation question.
        Dim asked As String = Answer(Sub() main.inchide.PerformClick(), "No")
        Assert.That(asked, [Is].EqualTo("Doriti sa inchideti aplicatia ?"))
        Assert.That(main.Visible And Not main.IsDisposed)
        ' Only Yes ends with the main form disposed.
        Answer(Sub() main.inchide.PerformClick(), "Yes")
        Assert.That(main.IsDisposed)
    End Sub

End Class
