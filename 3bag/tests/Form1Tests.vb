Imports System.Globalization
Imports System.Threading

''' <summary>
''' The program's jobs through Form1 as Main runs it, against the stand-in site.
''' </summary>
<TestFixture()> Public Class Form1Tests
    ''' <summary>
    ''' Base address the form is expected to use for its pages and records. Requests for it reach
    ''' the local site because StartSite and UseProxy point WebRequest.DefaultWebProxy at that
    ''' site's port.
    ''' </summary>
    Private Const Site As String = "http://www.recitations.example/3bag/"
    Private Shared siteProcess As Process
    ''' <summary>
    ''' Chosen once per run by binding a loopback listener to port 0 and reading back the port the
    ''' system assigned. The site on this port is shared by every test in the fixture.
    ''' </summary>
    Private Shared sitePort As Integer = FreePort()
    Private ReadOnly forms As New List(Of Form1)
    Private answerer As Windows.Forms.Timer

    <OneTimeSetUp()> Public Sub StartTheSite()
        siteProcess = StartSite(Path.Combine(RepoRoot, "stubs", "site"), sitePort)
        ' Puts stubs/bin ahead of the rest of PATH so that a program the form starts by name is
        ' found there first. The classic-button test then finds that program's line in the
        ' STUB_LOG file.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(RepoRoot, "stubs", "bin") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    <OneTimeTearDown()> Public Sub StopTheSite()
        siteProcess.Kill()
    End Sub

    <SetUp()> Public Sub NewFolder()
        ' Each test gets a fresh temporary current directory, so the relative profile.bin that
        ' Open and Saver use never carries over between tests.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "3bag-test-" & Guid.NewGuid().ToString("N"))).FullName
        Environment.SetEnvironmentVariable("STUB_LOG", Path.Combine(Environment.CurrentDirectory, "stubs.log"))
        ' Sets the invariant UI culture so that the expected texts do not depend on the machine's
        ' display language.
        Thread.CurrentThread.CurrentUICulture = CultureInfo.InvariantCulture
        ' Points the proxy back at the shared site, because StartSite in
        ' MissingListsAndNoConnectionAreReported leaves it aimed at a killed site.
        UseProxy(sitePort)
        Messages.Clear()
        ' Ticks every 50 ms on the UI thread, including inside a modal message box's own loop. It
        ' closes each box and stores its text in Messages; without it a box would block the test
        ' until someone closed it.
        answerer = New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler answerer.Tick, AddressOf AnswerMessageBoxes
        answerer.Start()
    End Sub

    <TearDown()> Public Sub CloseForms()
        For Each form As Form1 In forms
            ' Skips forms that are already disposed, such as the one the classic button closes.
            If Not form.IsDisposed Then form.Close()
        Next
        forms.Clear()
        ' Disposes the timer so that a tick handler is not left running into the next test.
        answerer.Dispose()
    End Sub

    ''' <summary>Starts the window; a language index first writes settings with that language.</summary>
    Private Function Open(Optional ByVal language As Integer = -1) As Form1
        ' With the default of -1 no file is written, so the form starts from Saver.Read's new
        ' Settings; the first-start test expects Arabic then.
        If language >= 0 Then Saver.Save(New Settings() With {.ci = language}, "profile.bin")
        Dim form As New Form1()
        forms.Add(form)
        form.Show()
        ' Lets load-time work and the form's timers run for 100 ms before the caller asserts.
        Pump(100)
        Return form
    End Function

    <Test()> Public Sub FirstStartFillsListsPagesAndTickerInArabic()
        Dim form As Form1 = Open()

        ' The language list order gives index 1 English, 2 French and 3 German, which the other
        ' tests pass to Open and SelectedIndex.
        Assert.AreEqual(New String() {"العربية", "English", "Français", "Deutsch"}, Items(form.languagelist))
        Assert.AreEqual(New String() {"صوتي", "مرئي"}, Items(form.recordtypelist))
        Assert.AreEqual(New String() {"القارئ Alpha", "القارئ Beta"}, Items(form.shaiklist))
        Assert.AreEqual(New String() {"Alpha الجزء 1", "Alpha الجزء 2", "Alpha الجزء 3"}, Items(form.recordlist))
        Assert.AreEqual("ترتيل", form.Text)
        Assert.AreEqual("البرنامج الكلاسيكي", form.ClassicButton.Text)
        Assert.AreEqual(Site & "google.htm", form.googlepage.LocationURL)
        Assert.AreEqual(Site & "banner.htm", form.banner.LocationURL)
        Assert.AreEqual("مرحبا بكم في الموقع", form.lblMsg(0).Text.Trim())
        Assert.AreEqual("http://www.recitations.example/uploads/index.php", form.lblMsg(2).url)
        ' No message box may appear on a normal start.
        Assert.IsEmpty(Messages)
    End Sub

    <Test()> Public Sub ChoosingALanguageSwitchesTextsListsAndTicker()
        Dim form As Form1 = Open(1)
        Assert.AreEqual("Language", form.GroupBox4.Text)

        ' Setting SelectedIndex raises the change event synchronously, so the asserts that follow
        ' need no Pump.
        form.languagelist.SelectedIndex = 2

        Assert.AreEqual("Langue", form.GroupBox4.Text)
        Assert.AreEqual("Récitant", form.GroupBox2.Text)
        Assert.AreEqual(New String() {"Audio", "Vidéo"}, Items(form.recordtypelist))
        Assert.AreEqual(New String() {"Récitant Alpha", "Récitant Beta"}, Items(form.shaiklist))
        Assert.AreEqual("Classique", form.ClassicButton.Text)
        Assert.AreEqual("Bienvenue sur le site", form.lblMsg(0).Text.Trim())
    End Sub

    <Test()> Public Sub ChoosingVideoRefillsListsStopsPlayerAndShowsTheVideoPage()
        Dim form As Form1 = Open(1)

        form.recordtypelist.SelectedIndex = 1

        Assert.AreEqual(New String() {"Video Gamma", "Video Delta"}, Items(form.shaiklist))
        Assert.AreEqual(New String() {"Gamma clip 1", "Gamma clip 2"}, Items(form.recordlist))
        Assert.IsFalse(form.AxRealAudio1.Visible)
        Assert.AreEqual(0, form.AxRealAudio1.GetPlayState())
        Assert.AreEqual(Site & "getvid.php?vidtpye=yt&vidid=gamma1", form.WebBrowser1.LocationURL)
    End Sub

    <Test()> Public Sub ChoosingAReciterFillsItsRecordsAndPlaysTheFirst()
        Dim form As Form1 = Open(1)

        form.shaiklist.SelectedIndex = 1

        Assert.AreEqual(New String() {"Beta part 1", "Beta part 2"}, Items(form.recordlist))
        Assert.AreEqual(0, form.recordlist.SelectedIndex)
        ' The reciter at list index 1 appears as number 2 in both URLs, and the first record,
        ' beta-001.rm, is selected and loaded.
        Assert.AreEqual(Site & "qura/3bagausoi/2/beta-001.rm", form.AxRealAudio1.GetSource())
        Assert.AreEqual(3, form.AxRealAudio1.GetPlayState())
        Assert.AreEqual(Site & "audioplay.php?shaikndx=2&recordnme=beta-001.rm", form.WebBrowser1.LocationURL)
    End Sub

    <Test()> Public Sub ChoosingAnAudioRecordPlaysItsCodeAndShowsItsPage()
        Dim form As Form1 = Open(1)

        form.recordlist.SelectedIndex = 2

        ' Record index 2 is the third record, alpha-003.rm, of the first reciter, number 1.
        Assert.AreEqual(Site & "qura/3bagausoi/1/alpha-003.rm", form.AxRealAudio1.GetSource())
        Assert.IsTrue(form.AxRealAudio1.Visible)
        Assert.AreEqual(Site & "audioplay.php?shaikndx=1&recordnme=alpha-003.rm", form.WebBrowser1.LocationURL)
        Assert.AreEqual("no", form.WebBrowser1.Document.body.scroll)
    End Sub

    <Test()> Public Sub TickerScrollsPausesUnderThePointerAndMovesWithTheMiddleButton()
        Dim form As Form1 = Open(1)
        Dim first As MovableLabel = form.lblMsg(0), second As MovableLabel = form.lblMsg(1)
        Dim top As Integer = first.Top

        Pump(300)
        Assert.Less(first.Top, top)
        ' Each entry keeps its offsetTop distance below the first entry as the ticker scrolls
        ' upward.
        Assert.AreEqual(first.Top + second.offsetTop, second.Top)
        Assert.AreEqual(first.Top + form.lblMsg(3).offsetTop, form.lblMsg(3).Top, "the fourth entry")

        Raise(second, "OnMouseEnter", EventArgs.Empty)
        top = first.Top
        Pump(300)
        Assert.AreEqual(top, first.Top)

        Raise(second, "OnMouseDown", New MouseEventArgs(MouseButtons.Middle, 1, 5, 3, 0))
        ' The move event below carries zero coordinates, so the expected location can come only
        ' from Cursor.Position minus the grab point pressed at (5, 3): 100 − 5 = 95 and 40 − 3 =
        ' 37.
        Cursor.Position = form.picHolder.PointToScreen(New Point(100, 40))
        Raise(second, "OnMouseMove", New MouseEventArgs(MouseButtons.Middle, 0, 0, 0, 0))
        Assert.AreEqual(New Point(95, 37), second.Location)
        Raise(second, "OnMouseUp", New MouseEventArgs(MouseButtons.Middle, 1, 0, 0, 0))
        Assert.AreEqual(0, second.Left)

        ' Moves the pointer off the ticker so that scrolling resumes after the leave event.
        Cursor.Position = Point.Empty
        Raise(second, "OnMouseLeave", EventArgs.Empty)
        Pump(300)
        Assert.Less(first.Top, top)

        ' French has two entries.
        first = Open(2).lblMsg(0)
        top = first.Top
        Pump(300)
        Assert.Less(first.Top, top)
    End Sub

    <Test()> Public Sub DropDownWidensTheListAndTimerPutsItBack()
        Dim form As Form1 = Open(1)
        For Each list As ComboBox In New ComboBox() {form.shaiklist, form.recordlist}
            Dim left As Integer = list.Left, width As Integer = list.Width

            Raise(list, "OnDropDown", EventArgs.Empty)
            Assert.Greater(list.Width, width)
            ' The right edge stays put, so the list widens to the left.
            Assert.AreEqual(left + width, list.Left + list.Width)

            ' Gives a timer time to restore the original width and position.
            Pump(300)
            Assert.AreEqual(width, list.Width)
            Assert.AreEqual(left, list.Left)
        Next
    End Sub

    <Test()> Public Sub InputFilterSwallowsMouseAndBrowserKeysAndBackspaceStopsNavigation()
        Dim form As Form1 = Open(1)
        ' Wraps PreFilterMessage. The message id goes in Msg and the key code in WParam; True
        ' means the form swallowed the message.
        Dim filter = Function(id As Integer, key As Integer) As Boolean
                         Dim message As Message = Message.Create(IntPtr.Zero, id, New IntPtr(key), IntPtr.Zero)
                         Return form.PreFilterMessage(message)
                     End Function
        Const KeyDown As Integer = &H100, KeyUp As Integer = &H101

        Assert.IsTrue(filter(&H204, 0), "right button")
        Assert.IsTrue(filter(&H20A, 0), "wheel")
        Assert.IsTrue(filter(KeyDown, Keys.F5))
        Assert.IsTrue(filter(KeyDown, Keys.BrowserBack))
        Assert.IsFalse(filter(KeyDown, Keys.R))
        ' The filter remembers that Control is held between calls, so Ctrl+R and Ctrl+P are
        ' swallowed only between this key-down and the key-up below.
        filter(KeyDown, Keys.ControlKey)
        Assert.IsTrue(filter(KeyDown, Keys.R))
        Assert.IsTrue(filter(KeyDown, Keys.P))
        filter(KeyUp, Keys.ControlKey)
        Assert.IsFalse(filter(KeyDown, Keys.R))

        Dim shown As String = form.WebBrowser1.LocationURL
        ' While Backspace is held, navigation is refused; it works again after the key-up.
        filter(KeyDown, Keys.Back)
        form.WebBrowser1.Navigate2(Site & "banner.htm")
        Assert.AreEqual(shown, form.WebBrowser1.LocationURL)
        filter(KeyUp, Keys.Back)
        form.WebBrowser1.Navigate2(Site & "banner.htm")
        Assert.AreEqual(Site & "banner.htm", form.WebBrowser1.LocationURL)
    End Sub

    <Test()> Public Sub FailedNavigationShowsTheErrorPage()
        Dim form As Form1 = Open(1)

        form.WebBrowser1.Navigate2(Site & "missing.htm")

        StringAssert.StartsWith("file:///", form.WebBrowser1.LocationURL)
        StringAssert.EndsWith("404.htm", form.WebBrowser1.LocationURL)
    End Sub

    <Test()> Public Sub ClassicButtonSavesSettingsClosesAndStartsTheClassicProgram()
        Dim form As Form1 = Open(1)
        form.shaiklist.SelectedIndex = 1
        ' Removes the file so the read below sees only what the click wrote.
        File.Delete("profile.bin")

        form.ClassicButton.PerformClick()

        Assert.IsTrue(form.IsDisposed)
        ' shaikname holds the selected reciter index, 1.
        Assert.AreEqual(1, CType(Saver.Read("profile.bin"), Settings).shaikname)
        StringAssert.Contains("3bag-classical.exe started", WaitForLog("3bag-classical.exe"))
    End Sub

    <Test()> Public Sub SettingsWrittenOnCloseAreReadAtTheNextStart()
        Dim form As Form1 = Open(1)
        form.languagelist.SelectedIndex = 3
        form.recordtypelist.SelectedIndex = 1
        form.shaiklist.SelectedIndex = 1
        form.recordlist.SelectedIndex = 2
        ' Closing the form writes the profile; Open without a language then reads it back.
        form.Close()

        form = Open()

        Assert.AreEqual(3, form.languagelist.SelectedIndex)
        Assert.AreEqual("Sprache", form.GroupBox4.Text)
        Assert.AreEqual(1, form.recordtypelist.SelectedIndex)
        Assert.AreEqual(1, form.shaiklist.SelectedIndex)
        Assert.AreEqual(2, form.recordlist.SelectedIndex)
        ' Index 1 in the video list and record index 2 select the third clip of the second
        ' reciter.
        Assert.AreEqual(Site & "getvid.php?vidtpye=gv&vidid=delta3", form.WebBrowser1.LocationURL)
    End Sub

    <Test()> Public Sub MissingListsAndNoConnectionAreReported()
        ' Builds a site folder under the test's temporary directory that holds only the general
        ' list file, so the audio list request fails.
        Dim folder As String = Path.Combine(Environment.CurrentDirectory, "site")
        Dim lists As String = "3bag/qura/mylist/dfrstgsewsagsrewgsbdfsr/otherlist/gftr5ehd6ftrfnvyt76mgh/final/"
        Directory.CreateDirectory(Path.Combine(folder, lists))
        File.Copy(Path.Combine(RepoRoot, "stubs", "site", lists, "xlistx-general.txt"), Path.Combine(folder, lists, "xlistx-general.txt"))
        ' StartSite also makes this site the proxy, so the form below talks to it instead of the
        ' shared site.
        Dim listsOnly As Process = StartSite(folder, FreePort())
        Try
            Dim form As Form1 = Open(1)
            Assert.AreEqual("No Audio list found!", Messages(0))
            Assert.IsEmpty(form.shaiklist.Items)
        Finally
            listsOnly.Kill()
            ' Waits for the process to end so its port is closed before the next Open.
            listsOnly.WaitForExit()
        End Try

        ' The proxy still points at the killed site's port, so the next start cannot connect.
        Messages.Clear()
        Open(1)
        Assert.AreEqual("No connection found", Messages(0))
        ' A failed connection must report only the connection message, not the missing-list one.
        Assert.IsFalse(Messages.Contains("No Audio list found!"))
    End Sub
End Class
