Imports Brennweitenrechner

Public Class WindowTests

    <Fact>
    Public Sub EnterMovesTheFocusAsEachBoxSays()
        ' This is not in a Using block because RunSteps closes the form when its steps are done.
        Dim main As New Brenweitenrechner()
        ' Each pair is two steps, so the Enter key's focus change is handled by the message loop
        ' before ActiveControl is read on the next tick. The tab holding the box is selected
        ' first, because a box on a hidden tab cannot take focus.
        Dim pressThenCheck =
            Function(box As TextBox, expected As TextBox) New Action() {
                Sub()
                    main.TabControl1.SelectedTab = main.TabControl1.TabPages.Cast(Of TabPage)().Single(Function(page) page.Contains(box))
                    box.Focus()
                    Raise(box, "KeyDown", New KeyEventArgs(Keys.Enter))
                End Sub,
                Sub() Assert.Same(expected, main.ActiveControl)}
        ' Enter goes from the first box of each tab to the second and back again.
        RunSteps(main, pressThenCheck(main.entfernungb, main.breiteb).
            Concat(pressThenCheck(main.breiteb, main.entfernungb)).
            Concat(pressThenCheck(main.entfernungh, main.hoeheh)).
            Concat(pressThenCheck(main.hoeheh, main.entfernungh)).
            Concat(pressThenCheck(main.bwbw, main.wertbw)).
            Concat(pressThenCheck(main.wertbw, main.bwbw)).ToArray())
    End Sub

    <Fact>
    Public Sub TrayButtonAndMinimizeHideTheWindowAndTheIconBringsItBack()
        Using main As New Brenweitenrechner()
            ' The form is shown first so that hiding and showing change Visible.
            main.Show()
            Raise(main.but_gotray, "Click", EventArgs.Empty)
            Assert.False(main.Visible)
            Assert.True(main.trayicon.Visible)
            ' Clicking the tray icon brings the window back and hides the icon again.
            Raise(main.trayicon, "Click", EventArgs.Empty)
            Assert.True(main.Visible)
            Assert.False(main.trayicon.Visible)
            ' The window manager answers a minimize in its own time.
            main.WindowState = FormWindowState.Minimized
            Dim watch = Diagnostics.Stopwatch.StartNew()
            Do While main.Visible AndAlso watch.Elapsed.TotalSeconds < 5
                Application.DoEvents()
            Loop
            Assert.False(main.Visible)
            Assert.True(main.trayicon.Visible)
            ' After a minimize, the icon also restores the window state to Normal.
            Raise(main.trayicon, "Click", EventArgs.Empty)
            Assert.True(main.Visible)
            Assert.Equal(FormWindowState.Normal, main.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        ' Close on a shown form disposes it, so no Using is needed and IsDisposed proves the
        ' close.
        Dim main As New Brenweitenrechner()
        main.Show()
        Raise(main.but_close, "Click", EventArgs.Empty)
        Assert.True(main.IsDisposed)
    End Sub

End Class
