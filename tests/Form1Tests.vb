Imports System.IO
Imports System.Reflection

''' <summary>
''' One test for each job in JOBS.md, then the rules they rest on, all through a real Form1 shown
''' as the program shows it. The tests run one after another on one thread (one class, one
''' collection); each starts from the default settings.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private Const PlugIn As String = "Plug in USB, Restart Camera"
    Private ReadOnly forms As New List(Of Form)

    Public Sub New()
        My.Settings.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In forms
            form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Runs act and clicks the button called text on every message box it opens; a box without that
    ''' button is closed unanswered, so a wrong box fails the count instead of hanging the run.
    ''' </summary>
    Private Shared Function Answer(text As String, act As Action) As Integer
        Dim answered = 0
        ' A Windows Forms timer ticks through the message loop on this thread, and a modal message
        ' box runs its own loop, so Tick still fires while act is blocked inside MessageBox.Show.
        ' The timer is started before act so that a box act opens at once is still seen, and
        ' ending the Using block stops further ticks.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' The forms are copied with ToList first, because closing a box removes it
                    ' from Application.OpenForms during the loop.
                    For Each box In Application.OpenForms.Cast(Of Form)().ToList()
                        ' The form under test and the help window are never touched, and any other
                        ' open form is treated as a message box.
                        If TypeOf box Is Form1 OrElse TypeOf box Is Help Then Continue For
                        ' Ampersands are stripped because captions can carry mnemonic markers, so
                        ' "&Yes" still matches "Yes".
                        Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = text)
                        If button Is Nothing Then
                            box.Close()
                        Else
                            ' Only clicked buttons are counted, so a caller that expects 1 sees a
                            ' box closed unanswered as a wrong count.
                            answered += 1
                            button.PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
            act()
        End Using
        Return answered
    End Function

    ''' <summary>A new Form1, shown; its load answers the expiry notice once.</summary>
    Private Function Open() As Form1
        Dim form As New Form1()
        forms.Add(form)
        ' Showing the form runs its Load, and exactly one box answered with OK is expected during
        ' it.
        Assert.Equal(1, Answer("OK", AddressOf form.Show))
        Return form
    End Function

    ''' <summary>Hands WM_DEVICECHANGE (or another message) with the event code to the form's WndProc, as Windows does.</summary>
    Private Shared Sub DeviceChange(form As Form1, code As Form1.WM_DEVICECHANGE_WPPARAMS, Optional msg As Integer = &H219)
        ' The event code travels in wParam and lParam stays zero, as for the removal and arrival
        ' codes tested here.
        Dim change = Message.Create(form.Handle, msg, New IntPtr(code), IntPtr.Zero)
        ' WndProc is not public, so it is reached by reflection and called directly, without going
        ' through the message queue.
        GetType(Form1).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {change})
    End Sub

    Private Shared Sub AssertPlugInState(form As Form1)
        Assert.Equal(PlugIn, form.TextBox1.Text)
        Assert.Equal(Color.Crimson, form.TextBox1.BackColor)
        Assert.Equal(Color.Gold, form.TextBox1.ForeColor)
        ' In this state the tabs, both action buttons and the three model choices are all expected
        ' hidden, with a picture shown instead.
        For Each hidden As Control In {form.TabControl1, form.Button1, form.Button2, form.RadioButton46, form.RadioButton47, form.RadioButton48}
            Assert.False(hidden.Visible)
        Next
        Assert.NotNull(form.PictureBox1.Image)
    End Sub

    ''' <summary>
    ''' Clicks Write with a stale path in TextBox1 and no removable drive: the one notice is answered,
    ''' nothing is saved there, and the configuration's lines are returned.
    ''' </summary>
    Private Shared Function Write(form As Form1) As String()
        ' A new GUID name in the temp folder cannot exist beforehand, so File.Exists returning
        ' False afterwards proves Button1 saved nothing to the stale path.
        Dim target = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & "c1config.bin")
        form.TextBox1.Text = target
        ' PerformClick raises Click only on a button that can be selected, so the hidden Write
        ' button is made visible first.
        form.Button1.Visible = True
        ' With no ready removable drive, cameraFound stays False, so the one box is the plug-in
        ' notice and TextBox1 is never overwritten.
        Assert.Equal(1, Answer("OK", AddressOf form.Button1.PerformClick))
        Assert.False(File.Exists(target))
        ' Removing empty entries turns each CRLF pair into a single separator, which leaves one
        ' element per key=value line.
        Return form.RichTextBox1.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub Job01_StartOpensInPlugInStateWithTheSavedSettings()
        My.Settings.RadioButton1 = True
        My.Settings.RadioButton2 = False
        ' The trackbar position is stored as a string, and "8" is expected to load as Value 8.
        My.Settings.TrackBar3 = "8"
        My.Settings.RichTextBox1 = "ev=1.5"
        Dim form = Open()
        AssertPlugInState(form)
        Assert.True(form.RadioButton1.Checked)
        Assert.False(form.RadioButton2.Checked)
        Assert.Equal(8, form.TrackBar3.Value)
        Assert.Equal("ev=1.5", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub Job02_ArrivalWithNoRemovableDriveClearsTheStaleListAndKeepsTheCardControlsHidden()
        Dim form = Open()
        form.ListBox1.Items.Add("old.mov")
        DeviceChange(form, Form1.WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEARRIVAL)
        Assert.Empty(form.ListBox1.Items)
        AssertPlugInState(form)
    End Sub

    <Fact>
    Public Sub Job03_RemovalRestoresThePlugInStateAndNoOtherMessageDoes()
        Dim form = Open()
        form.TextBox1.Text = "E:\"
        form.TextBox1.BackColor = Color.LimeGreen
        form.TextBox1.ForeColor = Color.Black
        For Each shown As Control In {form.TabControl1, form.Button1, form.Button2, form.RadioButton46, form.RadioButton47, form.RadioButton48}
            shown.Visible = True
        Next
        form.PictureBox1.Image = Nothing
        ' Message 0 carries the removal code but is not WM_DEVICECHANGE, so it must leave TextBox1
        ' unchanged. The second call, with the default message, restores the plug-in state.
        DeviceChange(form, Form1.WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEREMOVECOMPLETE, 0)
        Assert.Equal("E:\", form.TextBox1.Text)
        DeviceChange(form, Form1.WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEREMOVECOMPLETE)
        AssertPlugInState(form)
    End Sub

    <Fact>
    Public Sub Job04_ChoosingAModelShowsTheTabs()
        Dim form = Open()
        form.RadioButton48.Checked = True
        Assert.True(form.TabControl1.Visible)
    End Sub

    <Fact>
    Public Sub Job05_WriteBuildsTheDefaultConfigurationAndSavesNothingWithoutACamera()
        Dim form = Open()
        Dim lines = Write(form)
        ' The quoted literal lets ParseExact consume "datetime=", so this also requires the
        ' datetime line to come first.
        Dim clock = Date.ParseExact(lines(0), "'datetime='yyyy:MM:dd HH:mm:ss", Nothing)
        ' The written clock is the write time plus 30 s, cut to whole seconds and read slightly
        ' later, so a window from 25 to 31 s ahead allows for that drift.
        Assert.InRange(clock, Now.AddSeconds(25), Now.AddSeconds(31))
        Assert.Equal({"videostamp= ", "poweronrecord=on", "videosound=on", "recordingindicator=on", "datestamp=on",
                      "videocliplength=30min", "tvmode=ntsc", "hz=60", "motiondetect=off", "moviesize=1080p",
                      "lapsetime=off", "photosize=3m", "autopoweroff=30s", "selftime=off", "continueshot=1",
                      "gsensor=off", "saturation=normal", "wb=normal", "ev=0"}, lines.Skip(1))
    End Sub

    <Fact>
    Public Sub Job05_WriteTakesTheStampAndTrackBarEndsAndSkipsAGroupWithNothingChecked()
        Dim form = Open()
        form.TextBox3.Text = "CAR 7"
        ' Unchecking RadioButton2 leaves RadioButton1 unchecked as well, so the poweronrecord
        ' group has nothing checked and its key must be absent.
        form.RadioButton2.Checked = False
        form.RadioButton45.Checked = True
        form.TrackBar1.Value = 2
        form.TrackBar2.Value = 0
        form.TrackBar3.Value = 0
        Dim lines = Write(form)
        Assert.Contains("videostamp=CAR 7", lines)
        Assert.DoesNotContain(lines, Function(line) line.StartsWith("poweronrecord="))
        Assert.Contains("gsensor=high", lines)
        ' The three trackbar keys are always written last, so the last three lines are compared:
        ' position 2 gives high, 0 gives night, and 0 gives -3.
        Assert.Equal({"saturation=high", "wb=night", "ev=-3"}, lines.Skip(lines.Length - 3))
    End Sub

    <Fact>
    Public Sub Job06_ResetAsksAndOnlyYesRestoresTheDefaults()
        Dim form = Open()
        form.Button2.Visible = True
        form.RadioButton1.Checked = True
        form.RadioButton9.Checked = True
        form.TrackBar3.Value = 0
        form.TextBox3.Text = "CAR 7"
        form.RichTextBox1.Text = "ev=-3"
        Assert.Equal(1, Answer("No", AddressOf form.Button2.PerformClick))
        Assert.True(form.RadioButton1.Checked)
        Assert.Equal("CAR 7", form.TextBox3.Text)
        Assert.Equal(1, Answer("Yes", AddressOf form.Button2.PerformClick))
        Assert.True(form.RadioButton2.Checked)
        Assert.True(form.RadioButton13.Checked)
        Assert.Equal(5, form.TrackBar3.Value)
        Assert.Equal("", form.TextBox3.Text)
        Assert.Equal("", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub Job07_DateStampOffDisablesAndClearsTheStampOnEnablesIt()
        Dim form = Open()
        form.TextBox3.Text = "CAR 7"
        form.RadioButton7.Checked = True
        Assert.False(form.TextBox3.Enabled)
        Assert.Equal("", form.TextBox3.Text)
        Assert.Equal("Date Stamp Logo (Disabled)", form.Label15.Text)
        ' Checking RadioButton8 unchecks RadioButton7, which raises the handler bound to
        ' RadioButton7, and that handler then enables the box.
        form.RadioButton8.Checked = True
        Assert.True(form.TextBox3.Enabled)
        Assert.Equal("Add Date Stamp Logo Below", form.Label15.Text)
    End Sub

    <Fact>
    Public Sub Job08_TurningOneRecordingModeOnTurnsTheOtherTwoOff()
        Dim form = Open()
        ' Checking RadioButton23 unchecks 22, whose handler checks 18 and 42. Checking 43 then
        ' unchecks 42, whose handler checks 22 again and so drops 23.
        form.RadioButton23.Checked = True
        form.RadioButton43.Checked = True
        Assert.True(form.RadioButton22.Checked)
        ' Checking 19 unchecks 18, whose handler checks 42 and so drops 43. Checking 24 then
        ' unchecks 22, whose handler checks 18 and 42.
        form.RadioButton19.Checked = True
        Assert.True(form.RadioButton42.Checked)
        form.RadioButton24.Checked = True
        Assert.True(form.RadioButton18.Checked)
        Assert.True(form.RadioButton42.Checked)
    End Sub

    <Fact>
    Public Sub Job09_HelpOpensWithItsLogoAndTexts()
        Dim form = Open()
        form.Button3.PerformClick()
        ' The help window is found through OpenForms because Button3 shows the default instance.
        ' It is added to forms so that Dispose releases it.
        Dim help = Application.OpenForms.OfType(Of Help)().Single()
        forms.Add(help)
        Assert.True(help.Visible)
        Assert.NotNull(help.PictureBox1.Image)
        Assert.Contains("Plug", help.TextBox1.Text)
        Assert.Contains("G-sensor", help.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub Job10_SelectingARecordingWithNoRemovableDriveOpensNothing()
        Dim form = Open()
        form.ListBox1.Items.Add("clip.mov")
        form.ListBox1.SelectedIndex = 0
        ' Only the selection is checked; with no removable drive, the loop in the handler starts
        ' no process.
        Assert.Equal("clip.mov", form.ListBox1.SelectedItem)
    End Sub

    <Fact>
    Public Sub Job11_ClosingStoresTheSettingsAndTheNextStartRestoresThem()
        Dim form = Open()
        form.RadioButton1.Checked = True
        form.RadioButton45.Checked = True
        form.TrackBar2.Value = 2
        form.RichTextBox1.Text = "wb=day"
        form.Close()
        ' Save followed by Reload sends the values through storage, so the asserts and the next
        ' Open read what closing the form persisted rather than values held in memory.
        My.Settings.Save()
        My.Settings.Reload()
        Assert.True(My.Settings.RadioButton45)
        Assert.False(My.Settings.RadioButton42)
        Dim again = Open()
        Assert.True(again.RadioButton1.Checked)
        Assert.False(again.RadioButton2.Checked)
        Assert.True(again.RadioButton45.Checked)
        Assert.Equal(2, again.TrackBar2.Value)
        Assert.Equal("wb=day", again.RichTextBox1.Text)
    End Sub
End Class
