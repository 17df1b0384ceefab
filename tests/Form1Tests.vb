'Drives Form1 as a user would, under Mono on an X display; see the README's test command.
Public Class Form1Tests

    ''' <summary>
    ''' The file sits beside the executable and is shared by every test; Shown deletes it first so
    ''' no test loads what an earlier one left behind.
    ''' </summary>
    Private Shared ReadOnly SettingsFile As String = Path.Combine(Application.StartupPath, "W8Clockv2Settings.txt")
    ''' <summary>
    ''' Apply writes the logon screensaver values under this key of the default user's profile, and
    ''' the registry test reads them back from here.
    ''' </summary>
    Private Const Desktop As String = "HKEY_USERS\.Default\Control Panel\Desktop"

    'The controls in the order of the settings file's lines.
    Private Shared ReadOnly SettingNames As String() = {"cbotheme", "picfont", "picfontbg", "picbg", "cbolocation", "trackbg", "trackclock", "opt12h", "opt24h", "chkseconds", "chkalarm", "chkdisplayalarm", "chkalarmstart", "picalalarmstarts", "cbohour", "cbomin", "cboseconds", "cboampm", "chkevery", "chksun", "chkmon", "chktues", "chkwed", "chkthurs", "chkfri", "chksat", "txtsound"}

    ''' <summary>
    ''' There is one entry per SettingNames entry in the same order. Pictures appear as ARGB
    ''' integers, radio buttons as True or False, check boxes as CheckState numbers, and the rest as
    ''' text. Index 5 is trackbg's 30.
    ''' </summary>
    Private Shared ReadOnly Saved As String() = {"White Text\Gray Border\Black BG", "-65536", "-16711936", "-16776961", "Center", "30", "40", "False", "True", "0", "1", "1", "1", "-23296", "11", "5", "9", "PM", "0", "1", "0", "1", "0", "1", "0", "1", "/tmp/alarm.wav"}

    ''' <summary>
    ''' The search includes nested containers. A name that matches nothing throws when index 0 is
    ''' read. Callers use the Object result late-bound.
    ''' </summary>
    Private Shared Function Find(f As Form, name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    'Each control as the settings file writes it.
    Private Shared Function Values(f As Form) As String()
        Return SettingNames.Select(Function(name) As String
                                       Dim c As Object = Find(f, name)
                                       ' A colour becomes its ARGB integer, so a red box gives
                                       ' -65536, matching Saved(1).
                                       If TypeOf c Is PictureBox Then Return CStr(c.BackColor.ToArgb)
                                       If TypeOf c Is TrackBar Then Return CStr(c.Value)
                                       If TypeOf c Is RadioButton Then Return CStr(c.Checked)
                                       ' CheckState gives 0 for unchecked, 1 for checked and 2 for
                                       ' indeterminate, matching the digits in the file.
                                       If TypeOf c Is CheckBox Then Return CStr(CInt(c.CheckState))
                                       ' Combo boxes and text boxes fall through to their Text.
                                       Return c.Text
                                   End Function).ToArray()
    End Function

    'Opens a Form1 over the given settings file, or over none.
    Private Shared Function Shown(Optional settings As String() = Nothing) As Form
        File.Delete(SettingsFile)
        ' With no settings, the form meets a missing file, which is the first-start case.
        If settings IsNot Nothing Then File.WriteAllLines(SettingsFile, settings)
        Dim f As New W8Clockv2Settings.Form1
        ' Show raises Load, which is where the file is read or written.
        f.Show()
        Return f
    End Function

    'Runs act, closing the message box that it opens; returns the box's text, or Nothing when none opened.
    Private Shared Function MessageFrom(act As Action) As String
        Dim text As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside the modal loop
        ' that the message box runs during act.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' The form class and the field below are looked up by name
                                   ' through reflection on Mono's message box implementation.
                                   Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   ' The timer stops before the close, so only the first box is
                                   ' read.
                                   t.Stop()
                                   text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                   box.Close()
                               End Sub
            t.Start()
            act()
        End Using
        Return text
    End Function

    <Fact>
    Public Sub FirstStartWritesTheDefaults()
        Using f = Shown()
            ' With no file to read, the form writes its own control values, so the file must match
            ' them line for line.
            Assert.Equal(Values(f), File.ReadAllLines(SettingsFile))
            ' If windir is unset, & treats Nothing as empty and the expected text is just the
            ' Media suffix.
            Assert.Equal(Environment.GetEnvironmentVariable("windir") & "\Media\Windows Ding.wav", Find(f, "txtsound").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedFileRestoresEveryControl()
        Using f = Shown(Saved)
            Assert.Equal(Saved, Values(f))
            ' The labels are set from the loaded slider values 30 and 40.
            Assert.Equal("30%", Find(f, "lblbgopacity").Text)
            Assert.Equal("40%", Find(f, "lblclockopacity").Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpacityThatIsNoNumberStopsTheRead()
        ' The copy leaves Saved unchanged for the other tests.
        Dim bad As String() = Saved.Clone()
        bad(5) = "thirty"
        Dim f As Form = Nothing
        'A collection would close a file that Load left open, so none is due before the Apply below.
        GC.Collect()
        ' f is assigned inside the lambda so the form is still reachable after the box closes.
        Assert.Equal("Error reading Settings", MessageFrom(Sub() f = Shown(bad)))
        'The file that could not be read stays closed for the next save.
        Assert.Null(MessageFrom(Sub() Find(f, "btnapply").PerformClick()))
        Using loaded As Form = f, designer As New W8Clockv2Settings.Form1
            ' Lines before the bad one are applied. From index 5 on, the loaded form keeps the
            ' values of a Form1 that was never shown, because Load never ran for it.
            Assert.Equal(Saved.Take(5), Values(loaded).Take(5))
            Assert.Equal(Values(designer).Skip(5), Values(loaded).Skip(5))
        End Using
    End Sub

    <Fact>
    Public Sub ApplySavesWhatLoadReadsBack()
        Using first = Shown(Saved)
            ' The delete makes the second form read only what Apply writes.
            File.Delete(SettingsFile)
            ' chksun is index 19 in the file, so the change shows that Apply writes current
            ' control values rather than copying the old file.
            Find(first, "chksun").Checked = False
            Find(first, "btnapply").PerformClick()
            Using second As New W8Clockv2Settings.Form1
                second.Show()
                ' Values of second come from its Load reading the file that first's Apply wrote.
                Assert.Equal(Values(first), Values(second))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ApplySetsAndClearsTheLogonScreensaver()
        Using f = Shown()
            Find(f, "txtlogontime").Text = "120"
            Find(f, "btnapply").PerformClick()
            Assert.Equal(Application.StartupPath & "\W8Clockv2.scr", Registry.GetValue(Desktop, "SCRNSAVE.EXE", Nothing))
            Assert.Equal("1", Registry.GetValue(Desktop, "ScreenSaveActive", Nothing))
            Assert.Equal("0", Registry.GetValue(Desktop, "ScreenSaveIsSecure", Nothing))
            Assert.Equal("120", Registry.GetValue(Desktop, "ScreenSaveTimeOut", Nothing))

            ' An unrelated value under the same key checks that clearing removes only the four
            ' screensaver names.
            Registry.SetValue(Desktop, "Wallpaper", "kept")
            Find(f, "chklogon").Checked = False
            'The second Apply finds no screensaver set there and leaves the key alone.
            For Each time In {1, 2}
                ' Neither pass, whether clearing the values or finding none set, should raise a
                ' message box.
                Assert.Null(MessageFrom(Sub() Find(f, "btnapply").PerformClick()))
                For Each name In {"SCRNSAVE.EXE", "ScreenSaveActive", "ScreenSaveIsSecure", "ScreenSaveTimeOut"}
                    Assert.Null(Registry.GetValue(Desktop, name, Nothing))
                Next
                Assert.Equal("kept", Registry.GetValue(Desktop, "Wallpaper", Nothing))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ThemeSetsTheThreeColours()
        Using f = Shown()
            Find(f, "cbotheme").SelectedItem = "White Text\Gray Border\Black BG"
            ' Indexes 1 to 3 are picfont, picfontbg and picbg, which the theme sets to white, gray
            ' and black.
            Dim theme As String() = {CStr(Color.White.ToArgb), CStr(Color.Gray.ToArgb), CStr(Color.Black.ToArgb)}
            Assert.Equal(theme, Values(f).Skip(1).Take(3))
            Find(f, "cbotheme").SelectedIndex = -1 'no item chosen: the text names no theme
            Assert.Equal(theme, Values(f).Skip(1).Take(3))
        End Using
    End Sub

    <Fact>
    Public Sub EnableAlarmSwitchesTheAlarmControls()
        ' These are the controls that chkalarm enables and disables.
        Dim alarmControls As String() = {"chkdisplayalarm", "chkalarmstart", "picalalarmstarts", "lblchoose", "cbohour", "cbomin", "cboseconds", "cboampm", "chkevery", "chksun", "chkmon", "chktues", "chkwed", "chkthurs", "chkfri", "chksat", "lblsound", "txtsound", "btnsound"}
        Using f = Shown()
            Find(f, "chkalarm").Checked = True
            Assert.All(alarmControls, Sub(name) Assert.True(Find(f, name).Enabled))
            Find(f, "chkmon").Checked = True
            Find(f, "chkalarm").Checked = False
            Assert.All(alarmControls, Sub(name) Assert.False(Find(f, name).Enabled))
            ' Indexes 19 to 25 are chksun through chksat. Unchecking the alarm clears chkmon too,
            ' although it was ticked just before.
            Assert.Equal("0000000", String.Concat(Values(f).Skip(19).Take(7)))
        End Using
    End Sub

    <Fact>
    Public Sub EveryDayTicksAndUnticksTheWeek()
        Using f = Shown()
            Find(f, "chkevery").Checked = True
            ' Ticking chkevery ticks all seven day boxes.
            Assert.Equal("1111111", String.Concat(Values(f).Skip(19).Take(7)))
            Find(f, "chkevery").Checked = False
            Assert.Equal("0000000", String.Concat(Values(f).Skip(19).Take(7)))
        End Using
    End Sub

    <Fact>
    Public Sub MovingASliderUpdatesItsLabel()
        Using f = Shown()
            For Each slider In {"trackbg", "trackclock"}
                Dim track As TrackBar = Find(f, slider)
                track.Value = 45
                ' Setting Value does not raise Scroll, which is raised by user action, so the
                ' protected OnScroll is invoked through reflection to run the form's handler.
                GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(track, {EventArgs.Empty})
            Next
            ' The handler writes the slider value followed by a percent sign, so 45 becomes 45%.
            Assert.Equal("45%", Find(f, "lblbgopacity").Text)
            Assert.Equal("45%", Find(f, "lblclockopacity").Text)
        End Using
    End Sub
End Class
