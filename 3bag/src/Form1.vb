' Main window of a program that downloads text lists of recitations from a web server, lets the
' user pick a language, a record type, a reciter and a record, and then plays the audio or shows
' the video for that pick. Main allows one running copy, and OnLoad reads the saved profile;
' ReadSettings sets the UI culture and calls listsfiller, which fills the shared allData, allAud,
' allVid, allAudCode and allVidCode arrays, and then SetMovieurl plays the current pick. Each
' combo box handler stores its index in settings and reruns listsfiller or SetMovieurl, with
' lockselect stopping the programmatic index changes from firing the handlers again. An
' application-wide message filter drops navigation keys, right clicks and other input, and
' tmrScroll scrolls news labels built from allData. Closing the form saves the profile and can
' start a second program.
Imports _3bag.Form1.ShowWindowConstants
Imports Microsoft.Win32
Imports System.Threading
Imports System.Globalization
Imports System.Security.Permissions
Imports Skybound.VisualStyles


Public Class Form1
    Inherits System.Windows.Forms.Form
    Implements System.Windows.Forms.IMessageFilter


    ''' <summary>
    ''' Culture names indexed by settings.ci; that same index also selects the language in
    ''' languagelist and its sections in allData, so this order must match the language order in the
    ''' downloaded list.
    ''' </summary>
    Dim lang As New ArrayList
    ''' <summary>
    ''' Sections of the general list. Index 0 holds language names, 1..n the per-language type
    ''' section, n+1..2n the news texts and 2n+1..3n the news links, for n languages. The 11
    ''' starting slots are Nothing, which makes listsfiller download on first use.
    ''' </summary>
    Dim allData() As String = New String(10) {}
    ''' <summary>
    ''' One entry per language: part 0 is the reciter names and part k the record lines of reciter
    ''' k-1.
    ''' </summary>
    Dim allAud()() As String = New String(10)() {}
    Dim allVid()() As String = New String(10)() {}
    ''' <summary>
    ''' Row r holds the lines of the code block for reciter r; SetMovieurl reads element record
    ''' index + 1.
    ''' </summary>
    Dim allAudCode()() As String
    Dim allVidCode()() As String
    ''' <summary>
    ''' Set by listsfiller; updateticknews does nothing while it is False.
    ''' </summary>
    Dim connected As Boolean
    ''' <summary>
    ''' True while Backspace is down, as tracked in PreFilterMessage; BeforeNavigate2 cancels
    ''' navigation while it is set.
    ''' </summary>
    Dim Bstop As Boolean
    ''' <summary>
    ''' Set by ClassicButton; Form1_Closed starts the second program only when it is True.
    ''' </summary>
    Dim startclassical As Boolean = False
    Dim strWelcome As String
    Dim ci As String
    Dim strMsg As String
    Dim FormTitle As String
    ''' <summary>
    ''' Created in Main before Application.Run and held in a shared field for the rest of the run.
    ''' </summary>
    Private Shared VSContext As VisualStyleContext
    ''' <summary>
    ''' Posts a show command to a window, which may belong to another process, without waiting for
    ''' it.
    ''' </summary>
    Public Declare Function ShowWindowAsync Lib "User32.dll" (ByVal hWnd As IntPtr, ByVal swCommand As Integer) As Integer
    ''' <summary>
    ''' Show commands for ShowWindowAsync; Main uses SW_SHOWMINIMIZED and SW_RESTORE.
    ''' </summary>
    Public Enum ShowWindowConstants As Integer
        SW_HIDE = 0 'Conceals the window, passing the activation flag to another window.
        SW_SHOWNORMAL = 1 'Activates and displays a window in its original, or last known, size 
        SW_NORMAL = 1 'Activates and displays a window. If the window is minimized or maximized, ...
        SW_SHOWMINIMIZED = 2 'Activates the window and displays it as a minimized window.
        SW_SHOWMAXIMIZED = 3 'Activates the window and displays it as a maximized window.
        SW_MAXIMIZE = 3 'Maximizes the specified window.
        SW_SHOWNOACTIVATE = 4 'Displays a window in its most recent size and position. The active ...
        SW_SHOW = 5 'Activates the window and displays it in its current size and position.
        SW_MINIMIZE = 6 'Minimizes the specified window and activates the next top-level window in the Z order.
        SW_SHOWMINNOACTIVE = 7 'Displays the window as a minimized window. The active window remains active.
        SW_SHOWNA = 8 'Displays the window in its current state. The active window remains active.
        SW_RESTORE = 9 'Activates and displays the window. If the window is minimized or maximized, ...
        SW_SHOWDEFAULT = 10 'Activates and displays a window based on the flags specified in the STARTUPINFO ...
        SW_FORCEMINIMIZE = 11 'Minimizes a window, even if the thread that owns the window is hung. This flag ...
        SW_MAX = 11 'Not documented on MSDN. Set the maximum value.
    End Enum
    Public Shared Sub Mainold()
    End Sub


    ''' <summary>
    ''' Entry point that allows one running copy. GetProcessesByName includes this process, so a
    ''' length of 1 means no other copy runs.
    ''' </summary>
    Public Shared Sub Main()
        Dim myProcess() As Process
        myProcess = Process.GetProcessesByName("3bag")
        If myProcess.Length = 1 Then
            ' Start the Windows application normally.
            Form1.VSContext = VisualStyleContext.Create()
            '###
            'the strange thing is that the above command make the button on titlbar to turn into an empty one
            '###
            Application.Run(New Form1())
        Else
            ' "My Application" is already running: the listed process that is not this one.
            Dim running As Process = myProcess(0)
            ' The array order is not fixed, so the entry that is not this process is taken as the
            ' running copy.
            If running.Id = Process.GetCurrentProcess().Id Then running = myProcess(1)
            ' Minimizing and then restoring brings the other copy's window back at its normal
            ' size. Main then returns without a form, and this second copy ends.
            ShowWindowAsync(running.MainWindowHandle, Form1.ShowWindowConstants.SW_SHOWMINIMIZED)
            ShowWindowAsync(running.MainWindowHandle, Form1.ShowWindowConstants.SW_RESTORE)
        End If
    End Sub


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub WebBrowser1_BeforeNavigate2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_BeforeNavigate2Event) Handles WebBrowser1.BeforeNavigate2
        ' Cancels any navigation that starts while Backspace is held down; the key itself still
        ' reaches the page.
        If Bstop Then e.cancel = True
    End Sub

    Private Const WM_SYSKEYDOWN As Integer = &H104
    Private WM_KEYDOWN As Integer = &H100
    Private WM_KEYUP As Integer = &H101

    Private WM_NCMOUSEMOVE As Integer = &HA0
    Private WM_NCLBUTTONDOWN As Integer = &HA1
    Private WM_NCLBUTTONUP As Integer = &HA2
    Private WM_NCLBUTTONDBLCLK As Integer = &HA3
    Private WM_NCRBUTTONDOWN As Integer = &HA4
    Private WM_NCRBUTTONUP As Integer = &HA5
    Private WM_NCRBUTTONDBLCLK As Integer = &HA6

    Private WM_KILLFOCUS As Integer = &H8
    Private WM_MOUSEWHEEL As Integer = &H20A
    Private WM_RBUTTONDOWN As Integer = &H204
    Private WM_RBUTTONUP As Integer = &H205

    Private BCM_FIRST As Integer = &H1600
    Private WM_CONTEXTMENU As Integer = &H7B
    ''' <summary>
    ''' Installed in OnLoad with AddMessageFilter, so it sees every message on the UI thread before
    ''' any control does. Returning True discards the message, and False lets it through.
    ''' </summary>
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
        ' Static, so the Control key state carries over from one message to the next.
        Static Ctrl As Boolean
        ' Low 16 bits of WParam, read as a key code. This is done for every message, so the Select
        ' below also acts on mouse messages whose WParam matches one of its cases.
        Dim mKeyState As Keys = CType(m.WParam.ToInt32() And 65535, Keys)

        ' Let through at once because WParam here is a hit-test code. A caption click has
        ' HTCAPTION = 2, which equals Keys.RButton, so without this line the Select would drop
        ' title-bar clicks.
        If (m.Msg = WM_NCLBUTTONDOWN) Then Return False



        ' Right-button, focus-loss and wheel messages are dropped before any control, the web
        ' browser controls included, can see them.
        If (m.Msg = WM_RBUTTONDOWN) Then Return True
        If (m.Msg = WM_RBUTTONUP) Then Return True

        If (m.Msg = WM_NCRBUTTONDOWN) Then Return True

        If (m.Msg = WM_KILLFOCUS) Then Return True
        If (m.Msg = WM_MOUSEWHEEL) Then Return True


        If (m.Msg = WM_KEYUP) Then
            ' Key codes 38 and 40 are Up and Down, compared as the text of WParam; neither their
            ' key-down nor their key-up reaches any control.
            If ((m.WParam.ToString() = "38") Or (m.WParam.ToString() = "40")) Then Return True
        ElseIf (m.Msg = WM_KEYDOWN) Then
            If ((m.WParam.ToString() = "38") Or (m.WParam.ToString() = "40")) Then Return True
        End If
            ' Runs for every message that gets this far, not only for key messages.
            Select Case (mKeyState)
                ' Browser navigation keys are dropped.
                Case Keys.BrowserBack, Keys.BrowserFavorites, _
                     Keys.BrowserForward, Keys.BrowserHome, _
                     Keys.BrowserRefresh, Keys.BrowserSearch, Keys.BrowserStop
                    Return True
                Case Keys.RButton
                    Return True
                ' Key-down sets Bstop and any other message with this code clears it. No Return
                ' here, so the function ends with its default False and the key is still
                ' delivered.
                Case Keys.Back
                    If (m.Msg = WM_KEYDOWN) Then
                        Bstop = True
                    Else : Bstop = False
                    End If
                ' F5 is dropped.
                Case Keys.F5
                    Return True
                ' Tracks whether Control is down for the letter cases below. The key itself passes
                ' on.
                Case Keys.ControlKey
                    If (m.Msg = WM_KEYDOWN) Then
                        Ctrl = True
                    Else : Ctrl = False
                    End If
                ' R, M, N, O, S and P are dropped only while Ctrl is set. Their key-up is dropped
                ' as well while Control stays down.
                Case Keys.R
                    If Ctrl Then Return True
                Case Keys.M
                    If Ctrl Then Return True
                Case Keys.N
                    If Ctrl Then Return True
                Case Keys.O
                    If Ctrl Then Return True
                Case Keys.S
                    If Ctrl Then Return True
                Case Keys.P
                    If Ctrl Then Return True
                Case Else
                    ' Alt combinations and F10 arrive as WM_SYSKEYDOWN and are dropped; every
                    ' other message passes.
                    If (m.Msg = WM_SYSKEYDOWN) Then Return True
                    Return False
            End Select

    End Function


    ''' <summary>
    ''' Load sequence. lang must be filled before ReadSettings indexes it, and ReadSettings fills
    ''' allData and sets connected before updateticknews reads them.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Dim frmSplash As New init()
        frmSplash.Show()

        ' Paints the splash at once, before the downloads below hold the UI thread.
        frmSplash.Refresh()

        lang.Add("ar")
        lang.Add("en")
        lang.Add("fr")
        lang.Add("de")

        ' Loads the profile, sets the culture, downloads and parses the lists, and plays the saved
        ' pick.
        ReadSettings("profile.bin")

        setToolTip()


        ' The filter is added only after loading, so the calls above run without it.
        Application.AddMessageFilter(Me)

        ' Both combo boxes widen on drop-down; Timer1 puts them back after they close.
        AddHandler shaiklist.DropDown, AddressOf AdjustWidthComboBox_DropDown
        AddHandler recordlist.DropDown, AddressOf AdjustWidthComboBox_DropDown
        ' Original geometry that Timer1 restores after a widened drop-down closes.
        shaiklistLeft = shaiklist.Left
        shaiklistWidth = shaiklist.Width

        ' Enable visual styles for these group boxes.
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox1, VisualStyleEnhanced.GroupBox)
        ' Group boxes 1 through 7 get the library's group box drawing.
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox2, VisualStyleEnhanced.GroupBox)
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox3, VisualStyleEnhanced.GroupBox)
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox4, VisualStyleEnhanced.GroupBox)
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox5, VisualStyleEnhanced.GroupBox)
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox6, VisualStyleEnhanced.GroupBox)
        VisualStyleFilter.Global.SetVisualStyleEnhanced(GroupBox7, VisualStyleEnhanced.GroupBox)

        ' Loads the two side pages into their browser controls.
        googlepage.Navigate2("http://www.recitations.example/3bag/google.htm")

        Me.banner.Navigate2("http://www.recitations.example/3bag/banner.htm")

        updateticknews()

        frmSplash.Close()



    End Sub


    Private Sub WebBrowser1_DocumentComplete(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_DocumentCompleteEvent) Handles WebBrowser1.DocumentComplete
        ' pDisp equals the control's Application only for the top-level document, so frames inside
        ' the page keep their scroll bars.
        If e.pDisp Is WebBrowser1.Application Then
            WebBrowser1.Document.body.scroll = "no"
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim ctrl As Boolean = (e.Shift And 2) > 0
        ' Make sure the WebBrowser was triggering the event
        If Me.ActiveControl Is WebBrowser1 AndAlso (Keys.ControlKey And (e.KeyCode = Keys.N)) Then
        End If

    End Sub 'OnKeyDown


    Private shaiklistWidth As Integer
    Private shaiklistLeft As Integer
    Private shaikdroppedbefor As Boolean
    Private recorddroppedbefor As Boolean

    ''' <summary>
    ''' Widens the dropped combo box to its longest item, measured in its own font. The scroll bar
    ''' width is added only when there are more items than MaxDropDownItems, since only then does a
    ''' scroll bar appear.
    ''' </summary>
    Private Sub AdjustWidthComboBox_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim senderComboBox As ComboBox = CType(sender, ComboBox)
        Dim width As Integer = senderComboBox.DropDownWidth
        Dim g As Graphics = senderComboBox.CreateGraphics()
        Dim font As Font = senderComboBox.Font
        Dim vertScrollBarWidth As Integer

        If senderComboBox.Items.Count > senderComboBox.MaxDropDownItems Then
            vertScrollBarWidth = System.Windows.Forms.SystemInformation.VerticalScrollBarWidth
        Else
            vertScrollBarWidth = 0
        End If

        ' Every item is measured as a String; all the items come from string splits in
        ' listsfiller.
        For Each s As String In senderComboBox.Items
            Dim newWidth As Integer
            newWidth = CInt(g.MeasureString(s, font).Width) + vertScrollBarWidth
            If width < newWidth Then
                width = newWidth
            End If
        Next
        g.Dispose()
        ' Extra 30 pixels of margin, which Timer1 subtracts again.
        width += 30
        senderComboBox.DropDownWidth = width
        ' Keeps the right edge in place and grows to the left. With Left 100, Width 150 and a new
        ' width of 250, Left becomes 0 and the right edge stays at 250.
        senderComboBox.Left = senderComboBox.Left - width + senderComboBox.Width
        senderComboBox.Width = width
        ' Any combo box other than shaiklist sets the record flag.
        If senderComboBox.Name = "shaiklist" Then
            shaikdroppedbefor = True
        Else
            recorddroppedbefor = True
        End If

    End Sub


    ''' <summary>
    ''' Polls for a widened list that has closed and undoes the widening. DropDownWidth keeps the
    ''' measured width, so it never shrinks below the longest item seen so far.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If shaikdroppedbefor = True AndAlso shaiklist.DroppedDown = False Then
            shaikdroppedbefor = False
            shaiklist.DropDownWidth = shaiklist.DropDownWidth - 30
            shaiklist.Width = shaiklistWidth
            shaiklist.Left = shaiklistLeft

        End If

        If recorddroppedbefor = True AndAlso recordlist.DroppedDown = False Then
            recorddroppedbefor = False
            recordlist.DropDownWidth = recordlist.DropDownWidth - 30
            ' recordlist is restored to the size and position saved from shaiklist.
            recordlist.Width = shaiklistWidth
            recordlist.Left = shaiklistLeft
        End If

    End Sub

    ''' <summary>
    ''' Switches the thread's UI culture and reloads the form's localized texts from Form1's
    ''' resources, which the resource manager looks up for the current UI culture.
    ''' </summary>
    Public Sub SetUICulture(ByVal culture As String)

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))

        Try
            ' An unknown culture name throws here and shows the message below; the texts from the
            ' previous culture then stay as they are.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(culture)
            strMsg = resources.GetString("strMsg")

            Me.Text = resources.GetString("$this.Text")

            GroupBox1.Text = resources.GetString("GroupBox1.Text")
            GroupBox2.Text = resources.GetString("GroupBox2.Text")
            GroupBox3.Text = resources.GetString("GroupBox3.Text")
            GroupBox4.Text = resources.GetString("GroupBox4.Text")
            GroupBox5.Text = resources.GetString("GroupBox5.Text")

            GroupBox6.Text = resources.GetString("GroupBox6.Text")
            GroupBox7.Text = resources.GetString("GroupBox7.Text")
        Catch
            MessageBox.Show("Locale '" + culture + "' isn't supported", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Holds the selected indexes ci, recordtype, shaikname and recordname; ReadSettings replaces
    ''' it with the loaded object.
    ''' </summary>
    Dim settings As New Settings
    ''' <summary>
    ''' True while code changes list selections; each SelectedIndexChanged handler returns at once
    ''' while it is set, so a change made in code starts no second round of reloading.
    ''' </summary>
    Dim lockselect As Boolean

    ''' <summary>
    ''' Copies the reciter and type indexes from the lists. ci and recordname are already kept in
    ''' settings by the handlers.
    ''' </summary>
    Private Sub WriteSettings(ByVal FileName As String)
        settings.shaikname = shaiklist.SelectedIndex
        settings.recordtype = recordtypelist.SelectedIndex
        Saver.Save(settings, FileName)
    End Sub

    ''' <summary>
    ''' settings.ci must be a valid index into lang (0 to 3) or the lookup throws. lockselect stays
    ''' set while listsfiller and SetMovieurl change the selections.
    ''' </summary>
    Private Sub ReadSettings(ByVal FileName As String)
        settings = CType(Saver.Read(FileName), Settings)
        ci = CStr(lang(settings.ci))
        SetUICulture(ci)

        lockselect = True
        listsfiller()
        SetMovieurl()
        lockselect = False
    End Sub

    ''' <summary>
    ''' Eleven slots, so at most 11 news entries can be shown; slot i holds entry i.
    ''' </summary>
    Friend lblMsg(10) As MovableLabel
    ''' <summary>
    ''' Height of all news labels plus a 20 pixel gap after each one; tmrScroll wraps once label 0
    ''' is this far above the top.
    ''' </summary>
    Private TotalHeight As Integer = 0
    Private ClassicButtonTip As New ToolTip
    Private uploaderButtonTip As New ToolTip


    ''' <summary>
    ''' Fills all the combo boxes for the current settings. It downloads the lists only while one of
    ''' the caches is still empty; later calls parse the cached arrays again.
    ''' </summary>
    Sub listsfiller()
        Dim Fname As String
        Dim fromfile As Boolean
        Dim Data As String

        If allData(0) Is Nothing = True Or allAud(0) Is Nothing = True Or allVid(0) Is Nothing = True Then
            fromfile = True
        Else : Data = "anything"
        End If
        Fname = "xlistx-general.txt"

        Try
            If fromfile Then
                ' The tick count makes every request URL different.
                Data = getstamp("http://www.recitations.example/3bag/qura/mylist/dfrstgsewsagsrewgsbdfsr/otherlist/gftr5ehd6ftrfnvyt76mgh/final/" & Fname & "?t=" & Now.Ticks.ToString())
            End If


            If Data <> "" Then
                connected = True
                ' Each separator line and its line break becomes "@" before the split, so any "@"
                ' inside the text would split as well.
                Data = Data.Replace("===============" & vbCrLf, "@")
                If fromfile Then allData = Data.Trim().Split("@")
                languagelist.Items.Clear()
                ' The shown lists split on the whole CR LF. Split with a string argument splits on
                ' its first character, CR, so there every entry after the first keeps the LF: this
                ' is why the codes are trimmed before use.
                languagelist.Items.AddRange(allData(0).Split(New String() {vbCrLf}, StringSplitOptions.None))
                ' The selection is set before the last entry is removed. Each section ends with a
                ' line break, so the split leaves an empty last item: "A", CR LF, "B", CR LF gives
                ' A, B and an empty item.
                languagelist.SelectedIndex = settings.ci
                languagelist.Items.Remove(languagelist.Items(languagelist.Items.Count - 1))

                Dim typeParts As String()

                ' Language k's section is at index k + 1. Within it, a dashed line separates the
                ' type names (part 0) from the two button captions (part 1).
                Data = allData(languagelist.SelectedIndex + 1)
                Data = Data.Replace("---------------------------" & vbCrLf, "@")
                typeParts = Data.Trim().Split("@")
                recordtypelist.Items.Clear()
                recordtypelist.Items.AddRange(typeParts(0).Split(New String() {vbCrLf}, StringSplitOptions.None))
                recordtypelist.Items.Remove(recordtypelist.Items(recordtypelist.Items.Count - 1))
                recordtypelist.SelectedIndex = settings.recordtype
                ClassicButton.Text = typeParts(1).Split(vbCrLf)(0).Trim()
                uploaderButton.Text = typeParts(1).Split(vbCrLf)(1).Trim()

                Fname = "xlistx-aud.txt"

                If fromfile Then
                    Data = getstamp("http://www.recitations.example/3bag/qura/mylist/dfrstgsewsagsrewgsbdfsr/otherlist/gftr5ehd6ftrfnvyt76mgh/final/" & Fname & "?t=" & Now.Ticks.ToString())
                End If
                ' A response that contains "<HTML>" counts as no list. When the caches are in use,
                ' Data still holds the language section here, so this test normally passes without
                ' a download.
                If Data.IndexOf("<HTML>") >= 0 Then Data = ""
                If Data <> "" Then

                    ' "+" lines separate the languages. Within each language, "=" lines separate
                    ' the reciter names from each reciter's record block.
                    Data = Data.Replace("+++++++++++++++" & vbCrLf, "@")
                    Dim listParts As String()


                    If fromfile Then
                        listParts = Data.Split("@")
                        ' listParts needs at least one part per language; fewer parts throw, and
                        ' the Catch below shows the error.
                        For i As Integer = 0 To languagelist.Items.Count - 1

                            Data = listParts(i).Replace("===============" & vbCrLf, "@")
                            allAud(i) = Data.Split("@")
                        Next
                    End If
                Else : MsgBox("No Audio list found!") : Exit Sub
                End If

                Fname = "xlistx-vid.txt"
                If fromfile Then
                    Data = getstamp("http://www.recitations.example/3bag/qura/mylist/dfrstgsewsagsrewgsbdfsr/otherlist/gftr5ehd6ftrfnvyt76mgh/final/" & Fname & "?t=" & Now.Ticks.ToString())
                End If

                If Data.IndexOf("<HTML>") >= 0 Then Data = ""
                If Data <> "" Then
                    Data = Data.Replace("+++++++++++++++" & vbCrLf, "@")
                    Dim listParts As String()

                    If fromfile Then
                        listParts = Data.Split("@")
                        For i As Integer = 0 To languagelist.Items.Count - 1
                            Data = listParts(i).Replace("===============" & vbCrLf, "@")
                            allVid(i) = Data.Split("@")
                        Next
                    End If
                Else : MsgBox("No Video list found!") : Exit Sub
                End If
                ' The record type chooses the audio or video arrays. Part 0 fills shaiklist, and
                ' part shaik + 1 fills recordlist, minus its first two lines and its trailing
                ' empty item.
                Select Case settings.recordtype
                    Case 0 'quran audio
                        shaiklist.Items.Clear()
                        recordlist.Items.Clear()
                        shaiklist.Items.AddRange(allAud(languagelist.SelectedIndex)(0).Split(New String() {vbCrLf}, StringSplitOptions.None)) 'index from 1
                        shaiklist.Items.Remove(shaiklist.Items(shaiklist.Items.Count - 1))
                        ' Must be set before the next line reads it; an index out of range throws
                        ' and ends in the Catch.
                        shaiklist.SelectedIndex = settings.shaikname
                        recordlist.Items.AddRange(allAud(languagelist.SelectedIndex)(shaiklist.SelectedIndex + 1).Split(New String() {vbCrLf}, StringSplitOptions.None))
                        recordlist.Items.Remove(recordlist.Items(0))
                        recordlist.Items.Remove(recordlist.Items(0))
                        recordlist.Items.Remove(recordlist.Items(recordlist.Items.Count - 1))
                    Case 1 'quran video
                        shaiklist.Items.Clear()
                        recordlist.Items.Clear()
                        shaiklist.Items.AddRange(allVid(languagelist.SelectedIndex)(0).Split(New String() {vbCrLf}, StringSplitOptions.None)) 'index from 1
                        shaiklist.Items.Remove(shaiklist.Items(shaiklist.Items.Count - 1))
                        shaiklist.SelectedIndex = settings.shaikname
                        recordlist.Items.AddRange(allVid(languagelist.SelectedIndex)(shaiklist.SelectedIndex + 1).Split(New String() {vbCrLf}, StringSplitOptions.None))
                        recordlist.Items.Remove(recordlist.Items(0))
                        recordlist.Items.Remove(recordlist.Items(0))
                        recordlist.Items.Remove(recordlist.Items(recordlist.Items.Count - 1))
                End Select
                ' All callers hold lockselect, so this does not fire recordlist's handler.
                recordlist.SelectedIndex = settings.recordname

                If fromfile Then
                    ' Sized from the first language's part count plus two. With 5 reciters,
                    ' allAud(0) has 6 parts and rows 0 to 7 exist.
                    ReDim allAudCode(allAud(0).Length + 1)
                    Dim AllDataLines As String()
                    Fname = "xlistx-audcode.txt"

                    Data = getstamp("http://www.recitations.example/3bag/qura/mylist/dfrstgsewsagsrewgsbdfsr/otherlist/gftr5ehd6ftrfnvyt76mgh/final/" & Fname & "?t=" & Now.Ticks.ToString())
                    Data = Data.Replace("===============" & vbCrLf, "@")
                    AllDataLines = Data.Split("@")
                    ' Block 0, before the first separator, is skipped, and block i is stored at
                    ' row i - 1 so that the row number equals the reciter index. Blank blocks
                    ' leave their row as Nothing.
                    For i As Integer = 1 To AllDataLines.Length - 1
                        If AllDataLines(i).Trim() <> "" Then
                            ' Splits on CR only, so every line after the first keeps a leading LF;
                            ' SetMovieurl trims it.
                            allAudCode(i - 1) = AllDataLines(i).Split(vbCrLf)
                        End If
                    Next i

                    ReDim allVidCode(allVid(0).Length + 1)
                    Fname = "xlistx-vidcode.txt"

                    Data = getstamp("http://www.recitations.example/3bag/qura/mylist/dfrstgsewsagsrewgsbdfsr/otherlist/gftr5ehd6ftrfnvyt76mgh/final/" & Fname & "?t=" & Now.Ticks.ToString())
                    Data = Data.Replace("===============" & vbCrLf, "@")

                    AllDataLines = Data.Split("@")
                    For i As Integer = 1 To AllDataLines.Length - 1
                        If AllDataLines(i).Trim() <> "" Then
                            allVidCode(i - 1) = AllDataLines(i).Split(vbCrLf)
                        End If

                    Next i

                End If


            Else : connected = False
                ' An empty first download marks the program offline, and updateticknews then shows
                ' no news.
                MsgBox("No connection found") : Return
            End If
        Catch ex As Exception
            ' Any parse or index error is shown; arrays filled before the error keep their new
            ' contents.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches a URL and returns its text, or "" on any exception; callers treat "" as no data.
    ''' </summary>
    Public Function getstamp(ByVal url As String) As String
        Dim xmlhttp As New MSXML2.XMLHTTP26
        Dim hold_time As Long
        getstamp = ""
        Try

            ' The third argument False makes the request synchronous, so send returns once the
            ' response has arrived. The added time value makes each URL different again.
            xmlhttp.open("GET", url & "?sid=" & DateTime.Now.ToString(), False)
            xmlhttp.setRequestHeader("Content-Type", "text/xml")
            xmlhttp.setRequestHeader("charset", "utf-8")
            ' Headers asking that no stored copy be used.
            xmlhttp.setRequestHeader("Expires", "Mon, 26 Jul 1997 05:00:00 GMT")
            xmlhttp.setRequestHeader("Last-Modified", DateTime.Now.ToString)
            xmlhttp.setRequestHeader("Cache-Control", "no-cache, must-revalidate")
            xmlhttp.setRequestHeader("Pragma", "no-cache")
            xmlhttp.send()
            hold_time = Now.Ticks
            ' Waits for readyState 4, the completed state, while pumping messages. The limit of
            ' 400000000 ticks at 100 ns each is 40 seconds.
            Do Until xmlhttp.readyState = 4
                Application.DoEvents()
                If Now.Ticks - hold_time > 400000000 Then
                    Exit Do
                End If
            Loop

            getstamp = xmlhttp.responseText

        Catch exp As Exception
            getstamp = ""
        End Try

    End Function

    ''' <summary>
    ''' Language change. settings.ci is updated first because listsfiller selects languagelist from
    ''' it. The caches are already full, so listsfiller parses again without downloading. recordtype
    ''' and shaikname are kept and must be valid in the new language.
    ''' </summary>
    Private Sub languagelist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles languagelist.SelectedIndexChanged
        If lockselect = True Then Exit Sub
        lockselect = True

        settings.ci = languagelist.SelectedIndex
        ci = CStr(lang(settings.ci))
        SetUICulture(ci)
        listsfiller()
        updateticknews()
        lockselect = False
    End Sub

    ''' <summary>
    ''' Reciter and record indexes reset to 0 because the audio and video lists differ.
    ''' </summary>
    Private Sub recordtypelist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recordtypelist.SelectedIndexChanged
        If lockselect = True Then Exit Sub
        lockselect = True

        settings.recordtype = recordtypelist.SelectedIndex
        settings.shaikname = 0
        settings.recordname = 0
        listsfiller()
        SetMovieurl()

        lockselect = False
    End Sub

    ''' <summary>
    ''' Reciter change: the record list is refilled and its first record is played.
    ''' </summary>
    Private Sub shaiklist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shaiklist.SelectedIndexChanged
        If lockselect = True Then Exit Sub
        lockselect = True

        settings.shaikname = shaiklist.SelectedIndex
        settings.recordname = 0
        listsfiller()
        ' Going to -1 under the lock and then to 0 after releasing it always counts as a change,
        ' even if 0 was already selected, so recordlist's handler runs and calls SetMovieurl.
        recordlist.SelectedIndex = -1
        lockselect = False
        recordlist.SelectedIndex = settings.recordname

    End Sub

    ''' <summary>
    ''' Stores the picked record and plays it.
    ''' </summary>
    Private Sub recordlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recordlist.SelectedIndexChanged
        If lockselect = True Then Exit Sub
        lockselect = True

        settings.recordname = recordlist.SelectedIndex
        SetMovieurl()
        lockselect = False
    End Sub
    ''' <summary>
    ''' Plays the current pick. Record r of reciter s uses element r + 1 of that reciter's code row,
    ''' trimmed of the leftover LF. A Nothing row or an index out of range throws and is shown in a
    ''' message box.
    ''' </summary>
    Private Sub SetMovieurl()
        Try


            Select Case recordtypelist.SelectedIndex

                Case 0
                    ' Audio: the server path is built from the reciter number (s + 1) and the
                    ' record code.
                    Dim url As String = "http://www.recitations.example/3bag/qura/3bagausoi/" & (shaiklist.SelectedIndex + 1).ToString() & "/" & allAudCode(shaiklist.SelectedIndex)(recordlist.SelectedIndex + 1).Trim()
                    AxRealAudio1.Visible = True
                    AxRealAudio1.SetSource(url)
                    AxRealAudio1.DoPlay()
                    ' The browser is sent the same reciter number and code as the player.
                    WebBrowser1.Navigate2("http://www.recitations.example/3bag/audioplay.php?shaikndx=" & (shaiklist.SelectedIndex + 1).ToString() & "&recordnme=" & allAudCode(shaiklist.SelectedIndex)(recordlist.SelectedIndex + 1).Trim())
                Case 1
                    ' Video: the audio is stopped and the player hidden before the browser loads
                    ' the video.
                    AxRealAudio1.DoStop()
                    AxRealAudio1.Visible = False
                    Dim vidcode As String = allVidCode(shaiklist.SelectedIndex)(recordlist.SelectedIndex + 1).Trim()

                    If vidcode <> "" Then
                        ' Fields 1 and 2 of the "^"-separated code are sent; field 0 is not. For
                        ' "x^a^b", a and b are sent. An empty code loads nothing.
                        WebBrowser1.Navigate2("http://www.recitations.example/3bag/getvid.php?vidtpye=" & vidcode.Split("^")(1) & "&vidid=" & vidcode.Split("^")(2))
                    End If
            End Select
        Catch exp As Exception
            MsgBox(exp.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the news labels for the selected language from allData. The texts must have no more
    ''' than 11 entries, and there must be at least as many links as texts.
    ''' </summary>
    Private Sub updateticknews()
        If connected = False Then Exit Sub
        Dim Data As String
        Dim tickTexts As String()
        Dim tickLinks As String()

        ' With n languages, language k's texts are at n + k + 1 and its links at 2n + k + 1; for n
        ' = 4 and k = 1, that is 6 and 10.
        Data = allData(languagelist.Items.Count + languagelist.SelectedIndex + 1)
        Data = Data.Replace("---------------------------", "@")
        tickTexts = Data.Trim().Split("@")

        Data = allData(languagelist.Items.Count * 2 + languagelist.SelectedIndex + 1)
        Data = Data.Replace("---------------------------", "@")
        tickLinks = Data.Trim().Split("@")
        For i As Integer = 0 To lblMsg.Length - 1
            ' Old labels are disposed before new ones are made in the same slots.
            If lblMsg(i) IsNot Nothing Then lblMsg(i).Dispose() : lblMsg(i) = Nothing
        Next
        ' Reset so that offsets start again from the first label.
        TotalHeight = 0
        For i As Integer = 0 To tickTexts.Length - 1
            creatLabels(i, tickTexts(i), tickLinks(i).Trim())
        Next

    End Sub
    ''' <summary>
    ''' Builds news label i in picHolder at the holder's full width, stacked below the labels made
    ''' before it.
    ''' </summary>
    Private Sub creatLabels(ByVal i As Integer, ByVal txt As String, ByVal url As String)

        lblMsg(i) = New MovableLabel
        lblMsg(i).Parent = Me.picHolder
        lblMsg(i).Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        lblMsg(i).Name = "lblMsg" & i.ToString
        lblMsg(i).RightToLeft = System.Windows.Forms.RightToLeft.Yes
        lblMsg(i).Width = lblMsg(i).Parent.Width
        lblMsg(i).TabIndex = 1
        lblMsg(i).Text = txt
        lblMsg(i).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblMsg(i).url = url
        tmrScroll.Interval = 10
        ' Starts the scroll timer at 10 ms; each label made sets this again.
        tmrScroll.Enabled = True
        lblMsg(i).Tickpaused = False

        ' CAUTION: Dont make the label AutoSize. 
        '          it really freeze the program
        '          and this procedure failed to get the height
        lblMsg(i).Text = lblMsg(i).Text.Replace("\n", ControlChars.CrLf & ControlChars.CrLf)
        ' Height is measured by wrapping the text to the label's width, with a limit of 5000
        ' pixels.
        Dim MySize As New SizeF(lblMsg(i).Width, 5000)
        Dim MyGraphics As Graphics = Graphics.FromHwnd(lblMsg(i).Handle)
        Dim sText As String = lblMsg(i).Text
        Dim myFont As Font = lblMsg(i).Font
        Dim MyLabelSize As SizeF = MyGraphics.MeasureString(sText, myFont, MySize)
        MyGraphics.Dispose()
        lblMsg(i).Height = CInt(MyLabelSize.Height)
        ' Starts just below the holder's visible area. offsetTop keeps the label's distance from
        ' label 0; with heights 40 and 60, the offsets are 0 and 60 and TotalHeight ends at 140.
        lblMsg(i).Top = Me.picHolder.Height + TotalHeight
        lblMsg(i).offsetTop = TotalHeight

        TotalHeight += lblMsg(i).Height + 20
    End Sub

    ''' <summary>
    ''' Called every 10 ms once labels exist, so label 0 is present.
    ''' </summary>
    Private Sub tmrScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrScroll.Tick

        Dim I As Integer = 0
        ' Every label of the current entries is checked and moved; the empty slots are skipped.
        ' Label 0 drives the scroll, and the others follow at their stored offsetTop.
        For I = 0 To lblMsg.Length - 1
            ' One paused label freezes the whole block.
            If lblMsg(I) IsNot Nothing AndAlso lblMsg(I).Tickpaused Then Exit Sub
        Next
        ' Moves 1 pixel per tick until the whole block has gone past the top, then starts again at
        ' the bottom. With a holder height of 100 and TotalHeight 140, that takes 240 ticks.
        If lblMsg(0).Top > (0 - TotalHeight) Then
            lblMsg(0).Top -= 1
        Else
            lblMsg(0).Top = Me.picHolder.Height
        End If
        For I = 1 To lblMsg.Length - 1
            If lblMsg(I) IsNot Nothing Then lblMsg(I).Top = lblMsg(0).Top + lblMsg(I).offsetTop
        Next

    End Sub

    ''' <summary>
    ''' Left empty so that the form does not fill its own background.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub TopLeftColor_ColorChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' The gradient spans the form's client width, drawn from the panel's own left edge.
        Using br As New _
            System.Drawing.Drawing2D.LinearGradientBrush( _
                Me.ClientRectangle, _
                Color.DarkGreen, _
                Color.White, _
                Drawing2D.LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(br, Me.ClientRectangle)

        End Using

    End Sub

    Private Sub setToolTip()


        ' Delays in milliseconds; ShowAlways shows the tip even when the form is not active.
        ClassicButtonTip.AutoPopDelay = 7000
        ClassicButtonTip.InitialDelay = 1000
        ClassicButtonTip.ReshowDelay = 500
        ClassicButtonTip.ShowAlways = True
        ClassicButtonTip.SetToolTip(Me.ClassicButton, "Classical Program")

        uploaderButtonTip.AutoPopDelay = 7000
        uploaderButtonTip.InitialDelay = 1000
        uploaderButtonTip.ReshowDelay = 500
        uploaderButtonTip.ShowAlways = True
        uploaderButtonTip.SetToolTip(Me.uploaderButton, "Files Upload/Download Site.")


    End Sub
    Private Sub uploaderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uploaderButton.Click
        ' Opens the page in the system's default handler.
        System.Diagnostics.Process.Start("http://www.recitations.example/uploads/index.php")
    End Sub


    Private Sub ClassicButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicButton.Click
        startclassical = True
        ' Closing raises Closed, where the startclassical flag is read.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the profile on every close, then starts the classical program if it was requested.
    ''' Exceptions are ignored, so closing never shows an error.
    ''' </summary>
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            Me.WriteSettings("profile.bin")
            If startclassical Then
                Dim classical As New System.Diagnostics.Process
                classical.StartInfo.FileName = "3bag-classical.exe"
                classical.StartInfo.UseShellExecute = False
                classical.StartInfo.CreateNoWindow = True
                classical.StartInfo.RedirectStandardInput = True
                classical.StartInfo.RedirectStandardOutput = True
                classical.StartInfo.RedirectStandardError = True
                classical.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub

    'Define the event handler.
    Private Sub WebBrowser1_NavigateError(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateErrorEvent) Handles WebBrowser1.NavigateError
        ' Goes to the local 404.htm page unless the browser is already there, so a failure on that
        ' page does not redirect it again.
        If WebBrowser1.LocationURL.IndexOf("404.htm") < 0 Then
            WebBrowser1.Navigate("file:///" & Application.StartupPath & "\404.htm")
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Opens the site in the default handler.
        System.Diagnostics.Process.Start("http://www.recitations.example/")
    End Sub
End Class
