''' <summary>
''' Drives the real forms as a user would: a test finds a button by its caption (the main window's
''' by its name) or a menu entry by its text and clicks it, then looks at the windows that are open.
''' </summary>
Public Class CourseTests
    Implements IDisposable

    ''' <summary>Every lesson page, in the order that Continue walks them.</summary>
    Private Shared ReadOnly Course As Type() = {
        GetType(_1_1_Intro), GetType(sub1_1_1), GetType(sub1_1_2), GetType(_1_2_Definition_of_hands),
        GetType(_1_3_HoldemRules), GetType(C1_3_P2), GetType(sub1_3_1), GetType(C1_3_P4), GetType(C1_3_P5),
        GetType(C2_1_P1), GetType(C2_2_P1), GetType(C2_2_P2), GetType(C2_3_P1), GetType(C2_3_P2), GetType(C2_4_P1),
        GetType(C3_1_P1), GetType(C3_2_P1), GetType(C3_2_P2), GetType(C3_2_P3), GetType(C3_3_P1), GetType(C3_3_P2),
        GetType(C3_3_P3), GetType(C3_3_P4), GetType(C3_3_P5), GetType(C3_3_P6), GetType(C3_4_P1), GetType(C3_5_P1),
        GetType(C3_6_P1), GetType(C3_6_P2), GetType(C3_6_P3), GetType(C3_6_P4),
        GetType(C4_1o2_P1), GetType(C4_2_P2), GetType(C4_2_P3), GetType(C4_2_P4), GetType(C4_2_P5), GetType(C4_2_P6),
        GetType(C4_3_P1), GetType(C4_3_P2), GetType(C4_3_P3), GetType(C4_4_P1), GetType(C4_4_P2),
        GetType(C5_1_P1), GetType(C5_2_P1), GetType(C5_3_P1)}

    ''' <summary>Closes what a test left open; the Closed handlers reset the one-window flags.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Windows() returns a copy, so closing forms here, which removes them from
        ' Application.OpenForms, does not change the list being iterated.
        For Each window In Windows()
            window.Close()
        Next
    End Sub

    ''' <summary>
    ''' Application.OpenForms holds only forms that have been shown and not yet closed. A form built
    ''' but never shown does not appear in it.
    ''' </summary>
    Private Shared Function Windows() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().ToList()
    End Function

    ''' <summary>
    ''' Activator.CreateInstance needs a public parameterless constructor, which every page type in
    ''' Course must have.
    ''' </summary>
    Private Shared Function Show(page As Type) As Form
        Dim window = CType(Activator.CreateInstance(page), Form)
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' Only the form's direct Controls are searched, so a button inside a panel is not found. No
    ''' match gives Nothing, and two buttons with the same caption make SingleOrDefault throw.
    ''' </summary>
    Private Shared Function Find(window As Form, text As String) As Button
        Return window.Controls.OfType(Of Button)().SingleOrDefault(Function(b) b.Text = text)
    End Function

    Private Shared Sub Click(window As Form, text As String)
        ' PerformClick runs the Click handler synchronously, so the next page is already shown and
        ' this one closed when Click returns.
        Find(window, text).PerformClick()
    End Sub

    Private Shared Function Entry(window As Form, menu As String, text As String) As MenuItem
        ' The top-level caption must match exactly, while entry captions are trimmed first. Single
        ' throws when no entry matches or several do.
        Dim top = window.Menu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = menu)
        Return top.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text.Trim() = text)
    End Function

    ''' <summary>Asserts that the click closed the page and left one shown window, of the given type.</summary>
    Private Shared Function MovedTo(page As Form, target As Type) As Form
        ' Closing a form shown with Show disposes it, so IsDisposed confirms that the handler
        ' called Close.
        Assert.True(page.IsDisposed, page.Name & " stays open")
        Dim open = Windows()
        ' A count of exactly 1 means the old page is gone and no extra window was opened.
        Assert.Equal(1, open.Count)
        Assert.IsType(target, open(0))
        Assert.True(open(0).Visible)
        Return open(0)
    End Function

    <Fact>
    Public Sub TheProgramStartsAtTheMainWindowAndEndsWhenItCloses()
        Dim entry = GetType(MainInterface).Assembly.EntryPoint
        ' WinForms needs an STA thread, so the program's entry point runs on its own thread, and
        ' the test polls every 50 ms for up to 20 s until its first window appears.
        Dim program As New Threading.Thread(Sub() entry.Invoke(Nothing, Nothing))
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        Dim started = Date.Now
        While Windows().Count = 0 AndAlso Date.Now - started < TimeSpan.FromSeconds(20)
            Threading.Thread.Sleep(50)
        End While
        Dim main = Assert.IsType(Of MainInterface)(Assert.Single(Windows()))
        ' The main window belongs to the program's thread, so Close is marshalled there with
        ' Invoke.
        main.Invoke(New MethodInvoker(AddressOf main.Close))
        Assert.True(program.Join(TimeSpan.FromSeconds(20)), "the program runs on after its main window closed")
    End Sub

    <Fact>
    Public Sub EachChapterButtonShowsTheChapterAndKeepsTheMainWindow()
        Dim main As New MainInterface()
        main.Show()
        Dim chapters = {GetType(_1_1_Intro), GetType(C2_1_P1), GetType(C3_1_P1), GetType(C4_1o2_P1), GetType(C5_1_P1)}
        For i = 0 To chapters.Length - 1
            ' Buttons are matched to chapters by index: for example, i = 3 clicks Button4 and
            ' expects C4_1o2_P1.
            CType(main.Controls("Button" & (i + 1)), Button).PerformClick()
            Dim page = Assert.Single(Windows().Where(Function(w) w IsNot main))
            Assert.IsType(chapters(i), page)
            Assert.True(page.Visible)
            Assert.True(main.Visible)
            ' Closing each chapter page keeps Assert.Single valid on the next pass.
            page.Close()
        Next
    End Sub

    <Fact>
    Public Sub MainInterfaceClosesThePageAndOpensNothing()
        Dim page = Show(GetType(C4_4_P1))
        Entry(page, "Go to", "MAIN INTERFACE").PerformClick()
        Assert.True(page.IsDisposed)
        ' MAIN INTERFACE opens nothing, so no window may remain.
        Assert.Empty(Windows())
    End Sub

    <Fact>
    Public Sub ContinueWalksEveryPageInOrder()
        ' Course has 45 pages, so Continue is clicked 44 times, and the last page must have no
        ' Continue button.
        Dim page = Show(Course(0))
        For Each target In Course.Skip(1)
            Click(page, "Continue")
            page = MovedTo(page, target)
        Next
        Assert.Null(Find(page, "Continue"))
    End Sub

    <Fact>
    Public Sub BackWalksEveryPageInReverse()
        ' The walk runs from the last page back to the first, which must have no Back button.
        Dim page = Show(Course.Last())
        For Each target In Course.Reverse().Skip(1)
            Click(page, "Back")
            page = MovedTo(page, target)
        Next
        Assert.Null(Find(page, "Back"))
    End Sub

    <Fact>
    Public Sub EachGoToEntryOpensItsSectionAndClosesThePage()
        ' 4.1 and 4.2 both map to C4_1o2_P1, matching the menu handlers.
        Dim sections = New Dictionary(Of String, Type) From {
            {"1.1 Intro", GetType(_1_1_Intro)}, {"1.2 Definition of hands", GetType(_1_2_Definition_of_hands)},
            {"1.3 Hold'em rules", GetType(_1_3_HoldemRules)}, {"2.1 Position", GetType(C2_1_P1)},
            {"2.2 Starting hands", GetType(C2_2_P1)}, {"2.3 Betting", GetType(C2_3_P1)}, {"2.4 Bluffing", GetType(C2_4_P1)},
            {"3.1 Intro", GetType(C3_1_P1)}, {"3.2 Flush draws", GetType(C3_2_P1)}, {"3.3 Straight draws", GetType(C3_3_P1)},
            {"3.4 Other draws", GetType(C3_4_P1)}, {"3.5 Summary", GetType(C3_5_P1)}, {"3.6 Advanced", GetType(C3_6_P1)},
            {"4.1 Intro", GetType(C4_1o2_P1)}, {"4.2 Flop play", GetType(C4_1o2_P1)}, {"4.3 Turn play", GetType(C4_3_P1)},
            {"4.4 River play", GetType(C4_4_P1)}, {"5.1 Shorthanded games", GetType(C5_1_P1)},
            {"5.2 Bankroll and advancing", GetType(C5_2_P1)}, {"5.3 Responsible playing", GetType(C5_3_P1)}}
        For Each section In sections
            ' Each entry closes the page, so a fresh C3_6_P3 is shown on every pass, and the
            ' target is closed so that the next pass starts with no windows.
            Dim page = Show(GetType(C3_6_P3))
            Entry(page, "Go to", section.Key).PerformClick()
            MovedTo(page, section.Value).Close()
        Next
    End Sub

    <Theory>
    <InlineData("Help", GetType(help))>
    <InlineData("Glossary", GetType(Dictionary))>
    <InlineData("SW Info", GetType(SW_Info))>
    Public Sub AHelpWindowOpensOnceAtATimeAndAgainAfterItCloses(text As String, window As Type)
        Dim page = Show(GetType(C3_3_P5))
        ' opened is re-evaluated on each call, so it reflects the windows open at that moment.
        Dim opened = Function() Windows().Where(Function(w) w.GetType() Is window).ToList()
        Entry(page, "Help", text).PerformClick()
        Dim first = Assert.Single(opened())
        Assert.True(first.Visible)
        ' The second click builds a new instance but, with the flag set, never shows it, so it
        ' stays out of OpenForms and the first window is still the only one.
        Entry(page, "Help", text).PerformClick()
        Assert.Same(first, Assert.Single(opened()))
        ' Closing runs the window's Closed handler, which resets its flag, so the next click shows
        ' a new instance.
        first.Close()
        Entry(page, "Help", text).PerformClick()
        Assert.NotSame(first, Assert.Single(opened()))
        ' Help entries never close the lesson page.
        Assert.False(page.IsDisposed)
    End Sub

End Class
