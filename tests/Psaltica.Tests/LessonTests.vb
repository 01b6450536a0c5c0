''' <summary>
''' The chapters that open from the main form, the lesson menus that lead from one lesson to
''' another, the Clasma lesson and the bibliography's links.
''' </summary>
<TestFixture>
Public Class LessonTests
    Inherits FormTest

    ''' <summary>
    ''' Rebuilt on each call because teardown disposes every form, after which My.Forms hands out
    ''' fresh default instances.
    ''' </summary>
    Private Shared Function Lessons() As Dictionary(Of String, Form)
        Return New Dictionary(Of String, Form) From {
            {"NotiuniGeneraleToolStripMenuItem", Forms.despre},
            {"SemneVocaliceSimpleToolStripMenuItem1", Forms.simple},
            {"SemneVocaliceCompuseToolStripMenuItem", Forms.comp},
            {"SemneTimporaleToolStripMenuItem1", Forms.temporale},
            {"ClasmaToolStripMenuItem", Forms.Clasma},
            {"DigorgonulSiTrigorgonulToolStripMenuItem", Forms.digorgonul},
            {"TactulToolStripMenuItem", Forms.tactul},
            {"SemneDeAlteratieToolStripMenuItem", Forms.alteratie},
            {"GlasurileBisericeştiToolStripMenuItem", Forms.glasurile},
            {"FormuleleGlasurilorToolStripMenuItem", Forms.formula}}
    End Function

    <Test>
    Public Sub EachChapterButtonShowsItsChapterAndClosingItBringsTheMainFormBack()
        ' Maps each notiuni button name to the chapter form it should show.
        Dim chapters As New Dictionary(Of String, Form) From {
            {"Button1", Forms.despre}, {"semne", Forms.simple}, {"compuse", Forms.comp},
            {"timp", Forms.temporale}, {"tact", Forms.tactul}, {"butonalteratie", Forms.alteratie},
            {"glasuri", Forms.glasurile}, {"Button2", Forms.bibliografie}}
        For Each chapter In chapters
            Dim main As Psaltica.notiuni = Forms.notiuni
            main.Show()
            CType(main.Controls(chapter.Key), Button).PerformClick()
            Pump()
            Assert.That(chapter.Value.Visible, chapter.Key)
            Assert.That(main.Visible, [Is].False, chapter.Key)
            ' Closing the chapter should bring notiuni back; Pump lets the closing handlers run
            ' before the visibility check.
            chapter.Value.Close()
            Pump()
            Assert.That(main.Visible, chapter.Key)
        Next
    End Sub

    ''' <summary>
    ''' Depth-first through nested drop-downs, skipping non-menu entries such as separators; returns
    ''' Nothing when no item has the name, which makes the caller's PerformClick fail.
    ''' </summary>
    Private Shared Function MenuItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripMenuItem
        For Each item As ToolStripMenuItem In items.OfType(Of ToolStripMenuItem)
            If item.Name = name Then Return item
            Dim inner As ToolStripMenuItem = MenuItem(item.DropDownItems, name)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Test>
    Public Sub EveryLessonItemOfEveryLessonMenuShowsItsLessonAndHidesTheCurrentOne()
        Dim items As Dictionary(Of String, Form) = Lessons()
        ' Clasma is only a target here, never the form whose menu is clicked; every other lesson
        ' must hold exactly one MenuStrip or Single throws.
        For Each current As Form In items.Values.Where(Function(f) Not TypeOf f Is Psaltica.Clasma)
            For Each item In items
                ' A lesson's own item is skipped, since showing itself would not hide it.
                If item.Value Is current Then Continue For
                current.Show()
                Pump()
                MenuItem(current.Controls.OfType(Of MenuStrip).Single.Items, item.Key).PerformClick()
                Pump()
                Dim where As String = current.Name & " > " & item.Key
                Assert.That(item.Value.Visible, where)
                Assert.That(current.Visible, [Is].False, where)
                ' Hide rather than Close, so handlers such as Clasma's FormClosing, which shows
                ' notiuni, do not run between checks.
                item.Value.Hide()
            Next
        Next
    End Sub

    <Test>
    Public Sub ClasmaOpensFromALessonMenuAndClosingItShowsTheMainForm()
        Dim lesson As Psaltica.simple = Forms.simple
        lesson.Show()
        lesson.ClasmaToolStripMenuItem.PerformClick()
        Pump()
        Dim clasma As Psaltica.Clasma = Forms.Clasma
        ' Opening Clasma must also hide the simple lesson it came from.
        Assert.That(clasma.Visible And Not lesson.Visible)
        Assert.That(clasma.Text, [Is].EqualTo("Clasma"))
        clasma.Close()
        Pump()
        ' Clasma's FormClosing shows notiuni, which makes the main form visible again.
        Assert.That(Forms.notiuni.Visible)
    End Sub

    <Test>
    Public Sub ALinkClickMarksTheLinkVisitedAndSaysWhenThePageCannotBeOpened()
        Dim page As Psaltica.bibliografie = Forms.bibliografie
        page.Show()
        page.LinkLabel1.LinkVisited = False
        ' OnLinkClicked is protected, so reflection calls it to raise LinkClicked as a real click
        ' would.
        Dim click As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each label As LinkLabel In {page.LinkLabel1, page.LinkLabel3, page.LinkLabel5}
            ' Answer closes the box and returns its text, which must be the could-not-open message
            ' for each label.
            Dim said As String = Answer(Sub() click.Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))}))
            Assert.That(said, [Is].EqualTo("Nu pot deschide pagina"), label.Name)
            ' LinkVisited of LinkLabel1 was cleared first, so the first click must set it, and
            ' later clicks must not reset it.
            Assert.That(page.LinkLabel1.LinkVisited, label.Name)
        Next
        Assert.That(page.Visible)
    End Sub

End Class
