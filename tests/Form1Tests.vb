<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each job of the main window, run through the real Form1 as the program starts it.
''' </summary>
Public Class Form1Tests

    ' Runs action while a timer waits for a new form of type T to open, then closes it; returns that form.
    Private Shared Function WhileOpen(Of T As Form)(ByVal action As Action) As T
        ' found stays Nothing unless a new form of type T opens while action runs, so callers
        ' assert NotNull to prove that it opened. The snapshot of open forms lets an already shown
        ' Form1 be skipped, even when T is simply Form.
        Dim found As T = Nothing
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        ' A Windows Forms timer ticks on the UI thread through the message loop. Ticks every 100
        ' ms therefore arrive only while action pumps messages, as Main, a modal dialog or a
        ' message box does.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso Not before.Contains(f) Then
                                           found = f
                                           ' Stopping first means only one form is ever closed.
                                           ' Closing it ends its modal loop, so action returns.
                                           timer.Stop()
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        ' If no form was found, the timer is still running and stops only here.
        timer.Dispose()
        Return found
    End Function

    ' Points the game stand-in's GameDir at a new temporary folder and returns filters.ini's path in it.
    Private Shared Function NewFiltersIni() As String
        ' A random name under the temp folder gives each test a path where filters.ini cannot
        ' already exist. The folder itself is not created here.
        Dim gameDir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Lionhead Studios Ltd\TheMovies", "GameDir", gameDir)
        ' Gives gameDir\Data\Postproc\filters.ini.
        Return Path.Combine(gameDir, "Data", "Postproc", "filters.ini")
    End Function

    Private Shared Function ShownForm1() As Form1
        ' Show raises Load, so load-time setup has run before a test touches the controls.
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensForm1AndEndsWhenItCloses()
        ' Main runs the message loop until Form1 closes. WhileOpen closes it, so Main returns and
        ' the test can finish.
        Dim main = WhileOpen(Of Form1)(Sub() WindowsApplication1.My.MyApplication.Main(New String() {}))
        Assert.NotNull(main)
    End Sub

    <Fact>
    Public Sub SetFiltersWritesEveryPackAnew()
        Dim ini = NewFiltersIni()
        Dim form = ShownForm1()
        ' A culture with a decimal comma still writes a dot.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The de-DE culture formats 0.3 as "0,3", so the dot checks below catch culture-dependent
        ' writing.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")

        form.CheckBox1.Checked = True
        form.CheckBox8.Checked = True
        form.NumericUpDown2.Value = 0.3D
        form.NumericUpDown7.Value = 0.75D
        form.Button1.PerformClick()
        Dim lines = File.ReadAllLines(ini)
        For pack = 1 To 10
            ' If a header were missing, IndexOf would give -1 and the check would read lines(0)
            ' instead.
            Assert.Equal("Blur = 1", lines(Array.IndexOf(lines, "[pack_" & pack & "]") + 1))
        Next
        Assert.Equal(10, lines.Count(Function(l) l = "HandColour = 1"))
        Assert.Equal(10, lines.Count(Function(l) l = "Grain = 0.3"))
        Assert.Equal(10, lines.Count(Function(l) l = "Contrast = 0.75"))

        ' The second click changes values, and the counts stay at ten. This shows the file is
        ' rewritten, not appended to.
        form.CheckBox1.Checked = False
        form.NumericUpDown2.Value = 0.7D
        form.Button1.PerformClick()
        lines = File.ReadAllLines(ini)
        Assert.Equal(10, lines.Count(Function(l) l.StartsWith("[pack_")))
        Assert.Equal(10, lines.Count(Function(l) l = "Blur = 0"))
        Assert.Equal(10, lines.Count(Function(l) l = "Grain = 0.7"))
        Assert.DoesNotContain("Grain = 0.3", lines)
        Threading.Thread.CurrentThread.CurrentCulture = culture
        form.Close()
    End Sub

    <Fact>
    Public Sub RestoreDefaultDeletesFiltersIniOnce()
        Dim ini = NewFiltersIni()
        Dim form = ShownForm1()
        form.Button1.PerformClick()
        Assert.True(File.Exists(ini))
        form.Button2.PerformClick()
        Assert.False(File.Exists(ini))
        ' The file is already gone, so this click must not throw.
        form.Button2.PerformClick()
        form.Close()
    End Sub

    <Fact>
    Public Sub ClickOnTheLinkTextRunsTheLinkHandler()
        Dim form = ShownForm1()
        Dim link = form.LinkLabel1
        link.LinkVisited = False
        ' Clicks at x = 5, halfway down the label, where the link text is expected to begin.
        Dim click = New MouseEventArgs(MouseButtons.Left, 1, 5, link.Height \ 2, 0)
        ' A real click, as the mouse gives it; the handler's message box, if the browser fails, is closed.
        WhileOpen(Of Form)(Sub()
                               ' These handlers are protected, so reflection calls them. The pair
                               ' acts as one click, and LinkLabel raises LinkClicked on mouse up.
                               For Each name In {"OnMouseDown", "OnMouseUp"}
                                   GetType(LinkLabel).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {click})
                               Next
                           End Sub)
        ' LinkVisited was reset before the click, so True here can only come from the click's
        ' handler.
        Assert.True(link.LinkVisited)
        form.Close()
    End Sub

    <Fact>
    Public Sub VersionLabelShowsTheProgramsVersion()
        Dim form = ShownForm1()
        Assert.Equal("Version " & GetType(Form1).Assembly.GetName().Version.ToString, form.LabelVersion.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = ShownForm1()
        ' Close on a form opened with Show disposes it, which IsDisposed checks.
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpOpensForm2AsADialog()
        Dim form = ShownForm1()
        ' A dialog blocks PerformClick until WhileOpen closes the dialog.
        Assert.NotNull(WhileOpen(Of Form2)(Sub() form.HelpToolStripMenuItem1.PerformClick()))
        form.Close()
    End Sub

    <Fact>
    Public Sub AboutOpensAboutBox1AsADialog()
        Dim form = ShownForm1()
        Assert.NotNull(WhileOpen(Of AboutBox1)(Sub() form.AboutToolStripMenuItem1.PerformClick()))
        form.Close()
    End Sub
End Class
