Imports System.IO
Imports Microsoft.Win32
Public Class Form1
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        getsound.InitialDirectory = "::{20D04FE0-3AEA-1069-A2D8-08002B30309D}"
        ' Each saved setting is one line, in a fixed order that must match the writes in
        ' btnapply_Click and in the first-run branch below; the file holds 27 lines.
        If File.Exists(Application.StartupPath & "\W8Clockv2Settings.txt") Then
            Try
                Dim FILE_NAME As String = Application.StartupPath & "\W8Clockv2Settings.txt"
                ' The whole file is read into memory at once, so the file itself is not held open
                ' while controls are filled.
                Dim objReader As New StringReader(File.ReadAllText(FILE_NAME))
                ' Setting the theme text can select a theme item and fire
                ' cbotheme_SelectedIndexChanged, which applies preset colours. The saved colours
                ' are read right after, so custom colours picked by hand win over the preset.
                cbotheme.Text = objReader.ReadLine
                ' Colours are stored as ARGB integers from ToArgb. For example, white is saved as
                ' "-1" and FromArgb(-1) restores it. Trim removes stray spaces before the string
                ' is converted to Integer.
                picfont.BackColor = Color.FromArgb(Trim(objReader.ReadLine))
                picfontbg.BackColor = Color.FromArgb(Trim(objReader.ReadLine))
                picbg.BackColor = Color.FromArgb(Trim(objReader.ReadLine))
                cbolocation.Text = objReader.ReadLine
                ' Trackbar values are converted from text. A value outside the trackbar's
                ' Minimum..Maximum, or a non-numeric line, throws and goes to the catch.
                trackbg.Value = objReader.ReadLine
                trackclock.Value = objReader.ReadLine
                ' The two radio buttons are stored as "True"/"False" text and converted back to
                ' Boolean.
                opt12h.Checked = objReader.ReadLine
                opt24h.Checked = objReader.ReadLine
                chkseconds.CheckState = objReader.ReadLine
                ' Loading this state fires chkalarm_CheckedChanged, which enables or disables the
                ' alarm controls. An unchecked alarm also clears the day boxes, but the day states
                ' are read later and so still come from the file.
                chkalarm.CheckState = objReader.ReadLine
                chkdisplayalarm.CheckState = objReader.ReadLine
                chkalarmstart.CheckState = objReader.ReadLine
                picalalarmstarts.BackColor = Color.FromArgb(Trim(objReader.ReadLine))
                cbohour.Text = objReader.ReadLine
                cbomin.Text = objReader.ReadLine
                cboseconds.Text = objReader.ReadLine
                cboampm.Text = objReader.ReadLine
                ' Loading chkevery fires its handler, which sets all seven days. The individual
                ' day lines that follow then override that, so a partial selection survives.
                chkevery.CheckState = objReader.ReadLine
                chksun.CheckState = objReader.ReadLine
                chkmon.CheckState = objReader.ReadLine
                chktues.CheckState = objReader.ReadLine
                chkwed.CheckState = objReader.ReadLine
                chkthurs.CheckState = objReader.ReadLine
                chkfri.CheckState = objReader.ReadLine
                chksat.CheckState = objReader.ReadLine
                ' A file with too few lines makes ReadLine return Nothing. Text fields then become
                ' empty, and the next numeric conversion throws.
                txtsound.Text = objReader.ReadLine
                objReader.Close()
                ' The percentage labels are refreshed here because setting a trackbar's Value in
                ' code does not raise Scroll.
                lblbgopacity.Text = trackbg.Value & "%"
                lblclockopacity.Text = trackclock.Value & "%"
            Catch ex As Exception
                ' Any failure leaves the controls read so far with their loaded values and the
                ' rest with their designer defaults.
                MsgBox("Error reading Settings")
            End Try

        Else
            Try
                ' This branch runs on the first start. The default alarm sound is built from the
                ' Windows directory, and the settings file is then created from the controls'
                ' current default values.
                txtsound.Text = Environment.GetEnvironmentVariable("windir") & "\Media\Windows Ding.wav"
                Dim oWrite As StreamWriter
                oWrite = New StreamWriter(Application.StartupPath & "\W8Clockv2Settings.txt")
                oWrite.Close()
                ' The second writer replaces whatever the first one created, so the file ends up
                ' with exactly the 27 default lines.
                Dim settings As New StreamWriter(Application.StartupPath & "\W8Clockv2Settings.txt")
                settings.WriteLine(cbotheme.Text)
                settings.WriteLine(picfont.BackColor.ToArgb)
                settings.WriteLine(picfontbg.BackColor.ToArgb)
                settings.WriteLine(picbg.BackColor.ToArgb)
                settings.WriteLine(cbolocation.Text)
                settings.WriteLine(trackbg.Value)
                settings.WriteLine(trackclock.Value)
                settings.WriteLine(opt12h.Checked)
                settings.WriteLine(opt24h.Checked)
                settings.WriteLine(chkseconds.CheckState)
                settings.WriteLine(chkalarm.CheckState)
                settings.WriteLine(chkdisplayalarm.CheckState)
                settings.WriteLine(chkalarmstart.CheckState)
                settings.WriteLine(picalalarmstarts.BackColor.ToArgb)
                settings.WriteLine(cbohour.Text)
                settings.WriteLine(cbomin.Text)
                settings.WriteLine(cboseconds.Text)
                settings.WriteLine(cboampm.Text)
                settings.WriteLine(chkevery.CheckState)
                settings.WriteLine(chksun.CheckState)
                settings.WriteLine(chkmon.CheckState)
                settings.WriteLine(chktues.CheckState)
                settings.WriteLine(chkwed.CheckState)
                settings.WriteLine(chkthurs.CheckState)
                settings.WriteLine(chkfri.CheckState)
                settings.WriteLine(chksat.CheckState)
                settings.WriteLine(txtsound.Text)
                settings.Close()
                lblbgopacity.Text = trackbg.Value & "%"
                lblclockopacity.Text = trackclock.Value & "%"
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Saves all settings and then updates the logon screensaver registry values. Each part has its
    ''' own Try, so a failed file write still lets the registry step run.
    ''' </summary>
    Private Sub btnapply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnapply.Click
        Try
            ' This constructor overwrites any existing file. The write order must stay identical
            ' to the read order in Form1_Load, or values land in the wrong controls.
            Dim settings As New StreamWriter(Application.StartupPath & "\W8Clockv2Settings.txt")
            settings.WriteLine(cbotheme.Text)
            settings.WriteLine(picfont.BackColor.ToArgb)
            settings.WriteLine(picfontbg.BackColor.ToArgb)
            settings.WriteLine(picbg.BackColor.ToArgb)
            settings.WriteLine(cbolocation.Text)
            settings.WriteLine(trackbg.Value)
            settings.WriteLine(trackclock.Value)
            settings.WriteLine(opt12h.Checked)
            settings.WriteLine(opt24h.Checked)
            settings.WriteLine(chkseconds.CheckState)
            settings.WriteLine(chkalarm.CheckState)
            settings.WriteLine(chkdisplayalarm.CheckState)
            settings.WriteLine(chkalarmstart.CheckState)
            settings.WriteLine(picalalarmstarts.BackColor.ToArgb)
            settings.WriteLine(cbohour.Text)
            settings.WriteLine(cbomin.Text)
            settings.WriteLine(cboseconds.Text)
            settings.WriteLine(cboampm.Text)
            settings.WriteLine(chkevery.CheckState)
            settings.WriteLine(chksun.CheckState)
            settings.WriteLine(chkmon.CheckState)
            settings.WriteLine(chktues.CheckState)
            settings.WriteLine(chkwed.CheckState)
            settings.WriteLine(chkthurs.CheckState)
            settings.WriteLine(chkfri.CheckState)
            settings.WriteLine(chksat.CheckState)
            settings.WriteLine(txtsound.Text)
            settings.Close()
            lblbgopacity.Text = trackbg.Value & "%"
            lblclockopacity.Text = trackclock.Value & "%"
        Catch ex As Exception
            ' Errors here are reported, but the registry step below still runs.
            MsgBox("There was an error saving your settings. Make sure you have not removed any of the applications files and try again")
        End Try

        ' The registry step writes under the .Default profile in HKEY_USERS, which Windows uses
        ' while no user is logged on. Writing there usually needs administrator rights, and a
        ' denial ends in the catch message.
        Try
            If chklogon.Checked = True Then


                ' The path points at the screensaver file in the application folder, so that file
                ' must stay alongside the executable.
                My.Computer.Registry.SetValue("HKEY_USERS\.Default\Control Panel\Desktop", "SCRNSAVE.EXE", Application.StartupPath & "\W8Clockv2.scr", RegistryValueKind.String)
                My.Computer.Registry.SetValue("HKEY_USERS\.Default\Control Panel\Desktop", "ScreenSaveActive", "1", RegistryValueKind.String)
                My.Computer.Registry.SetValue("HKEY_USERS\.Default\Control Panel\Desktop", "ScreenSaveIsSecure", "0", RegistryValueKind.String)
                ' The timeout text is stored exactly as typed, as a string value, which is how
                ' Windows keeps this setting. Windows reads it as seconds.
                My.Computer.Registry.SetValue("HKEY_USERS\.Default\Control Panel\Desktop", "ScreenSaveTimeOut", txtlogontime.Text, RegistryValueKind.String)

            ElseIf chklogon.Checked = False Then

                ' The key is opened writable only to read one value. A missing key or value ends
                ' the whole handler, but the settings file was already saved before this point.
                Dim rkey As RegistryKey = Registry.Users.OpenSubKey(".Default\Control Panel\Desktop", True)
                If rkey Is Nothing Then
                    Exit Sub
                End If
                Dim oldkey As Object = rkey.GetValue("SCRNSAVE.EXE")
                rkey.Close()
                ' A missing SCRNSAVE.EXE value means there is nothing to undo, so nothing is
                ' deleted.
                If oldkey Is Nothing Then
                    Exit Sub
                End If


                ' The key is reopened because the first handle was closed after the check.
                Dim myRegistrys As RegistryKey = Registry.Users.OpenSubKey(".Default\Control Panel\Desktop", True)
                ' A value that is missing, for example when only SCRNSAVE.EXE exists, is skipped.
                myRegistrys.DeleteValue("SCRNSAVE.EXE")
                ' The False argument suppresses the error when the value does not exist.
                myRegistrys.DeleteValue("ScreenSaveActive", False)
                myRegistrys.DeleteValue("ScreenSaveIsSecure", False)
                myRegistrys.DeleteValue("ScreenSaveTimeOut", False)
                myRegistrys.Close()

            End If



        Catch ex As Exception
            ' Any registry failure, including access denied, ends up here.
            MsgBox("There was an error setting Screensaver to Logon Screen. Try Disabling UAC to apply then Renable UAC afterwards")
        End Try
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Opens a donation page in the default browser.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donate@clocksite.example&item_name=Image//www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donate@clocksite.example&item_name=W8Clockv2 Screensaver    Thank You for your Contribution&&no_shipping=0&no_note=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the project website in the default browser.
        System.Diagnostics.Process.Start("https://www.clocksite.example")
    End Sub

    ''' <summary>
    ''' Application.Exit closes every form. Unsaved changes are dropped, because saving happens only
    ''' in btnapply_Click.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Only an OK result replaces the sound path, so cancelling keeps the previous file.
    ''' </summary>
    Private Sub btnsound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsound.Click


        ' The dialog starts in the shell location set as InitialDirectory in Form1_Load.
        If getsound.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txtsound.Text = getsound.FileName
        End If
    End Sub

    ''' <summary>
    ''' Ticks or clears all seven days together. This handler also runs when code changes chkevery,
    ''' for example when chkalarm is unchecked or when settings are loaded.
    ''' </summary>
    Private Sub chkevery_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkevery.CheckedChanged
        If chkevery.Checked = True Then
            chksun.Checked = True
            chkmon.Checked = True
            chktues.Checked = True
            chkwed.Checked = True
            chkthurs.Checked = True
            chkfri.Checked = True
            chksat.Checked = True
        ElseIf chkevery.Checked = False Then
            chksun.Checked = False
            chkmon.Checked = False
            chktues.Checked = False
            chkwed.Checked = False
            chkthurs.Checked = False
            chkfri.Checked = False
            chksat.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Switches the whole alarm section on or off together.
    ''' </summary>
    Private Sub chkalarm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkalarm.CheckedChanged
        If chkalarm.Checked = True Then
            chkdisplayalarm.Enabled = True
            chkalarmstart.Enabled = True
            picalalarmstarts.Enabled = True
            lblchoose.Enabled = True
            cbohour.Enabled = True
            cbomin.Enabled = True
            cboseconds.Enabled = True
            cboampm.Enabled = True
            chkevery.Enabled = True
            chksun.Enabled = True
            chkmon.Enabled = True
            chktues.Enabled = True
            chkwed.Enabled = True
            chkthurs.Enabled = True
            chkfri.Enabled = True
            chksat.Enabled = True
            lblsound.Enabled = True
            txtsound.Enabled = True
            btnsound.Enabled = True
        ElseIf chkalarm.Checked = False Then
            ' Disabling leaves the saved time, sound and colour values in place, but the day
            ' selection is cleared below.
            chkdisplayalarm.Enabled = False
            chkalarmstart.Enabled = False
            picalalarmstarts.Enabled = False
            lblchoose.Enabled = False
            cbohour.Enabled = False
            cbomin.Enabled = False
            cboseconds.Enabled = False
            cboampm.Enabled = False
            chkevery.Enabled = False
            chksun.Enabled = False
            chkmon.Enabled = False
            chktues.Enabled = False
            chkwed.Enabled = False
            chkthurs.Enabled = False
            chkfri.Enabled = False
            chksat.Enabled = False
            lblsound.Enabled = False
            txtsound.Enabled = False
            btnsound.Enabled = False
            ' Unchecking chkevery first runs its handler, which already clears all the days. The
            ' following lines clear them again, so the result is the same either way.
            chkevery.Checked = False
            chksun.Checked = False
            chkmon.Checked = False
            chktues.Checked = False
            chkwed.Checked = False
            chkthurs.Checked = False
            chkfri.Checked = False
            chksat.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Scroll fires only for user interaction, which is why Form1_Load and btnapply_Click also
    ''' update these labels themselves.
    ''' </summary>
    Private Sub trackbg_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackbg.Scroll
        lblbgopacity.Text = trackbg.Value & "%"
    End Sub

    Private Sub trackclock_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trackclock.Scroll
        lblclockopacity.Text = trackclock.Value & "%"
    End Sub

    Private Sub picfont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picfont.Click
        ' The dialog is preloaded with the current colour, so opening and cancelling changes
        ' nothing.
        colorchoice.Color = picfont.BackColor

        ' Only an OK result applies the chosen colour. The same pattern is used by the other
        ' colour boxes below.
        If colorchoice.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            picfont.BackColor = colorchoice.Color
            picfont.BackColor = colorchoice.Color

        End If

    End Sub

    Private Sub picfontbg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picfontbg.Click

        ' Same preload-then-apply pattern for the second colour, which the theme names call the
        ' border.
        colorchoice.Color = picfontbg.BackColor

        If colorchoice.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            picfontbg.BackColor = colorchoice.Color
            picfontbg.BackColor = colorchoice.Color

        End If

    End Sub

    Private Sub picbg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picbg.Click

        ' Same pattern for the background colour.
        colorchoice.Color = picbg.BackColor

        If colorchoice.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            picbg.BackColor = colorchoice.Color
            picbg.BackColor = colorchoice.Color

        End If

    End Sub

    ''' <summary>
    ''' Maps each theme name to three preset colours for text, border and background. The comparison
    ''' is an exact string match, so any other text leaves the current colours unchanged.
    ''' </summary>
    Private Sub cbotheme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbotheme.SelectedIndexChanged
        Try
            If cbotheme.Text = "White Text\Black BG" Then
                picfont.BackColor = Color.White
                picfontbg.BackColor = Color.Black
                picbg.BackColor = Color.Black
            ElseIf cbotheme.Text = "Black Text\White BG" Then

                picfont.BackColor = Color.Black
                picfontbg.BackColor = Color.White
                picbg.BackColor = Color.White
            ElseIf cbotheme.Text = "White Text\MetroBlue Border\Black BG" Then

                picfont.BackColor = Color.White
                ' DeepSkyBlue is the colour used for every "MetroBlue" border.
                picfontbg.BackColor = Color.DeepSkyBlue
                picbg.BackColor = Color.Black
            ElseIf cbotheme.Text = "White Text\MetroBlue Border\White BG" Then

                picfont.BackColor = Color.White
                picfontbg.BackColor = Color.DeepSkyBlue
                picbg.BackColor = Color.White
            ElseIf cbotheme.Text = "Black Text\MetroBlue Border\Black BG" Then

                picfont.BackColor = Color.Black
                picfontbg.BackColor = Color.DeepSkyBlue
                picbg.BackColor = Color.Black
            ElseIf cbotheme.Text = "Black Text\MetroBlue Border\White BG" Then

                picfont.BackColor = Color.Black
                picfontbg.BackColor = Color.DeepSkyBlue
                picbg.BackColor = Color.White
            ElseIf cbotheme.Text = "White Text\Gray Border\Black BG" Then

                picfont.BackColor = Color.White
                ' Gray is the colour used for every "Gray Border" theme.
                picfontbg.BackColor = Color.Gray
                picbg.BackColor = Color.Black
            ElseIf cbotheme.Text = "White Text\Gray Border\White BG" Then
                picfont.BackColor = Color.White
                picfontbg.BackColor = Color.Gray
                picbg.BackColor = Color.White
            ElseIf cbotheme.Text = "Black Text\Gray Border\Black BG" Then
                picfont.BackColor = Color.Black
                picfontbg.BackColor = Color.Gray
                picbg.BackColor = Color.Black
            ElseIf cbotheme.Text = "Black Text\Gray Border\White BG" Then
                picfont.BackColor = Color.Black
                picfontbg.BackColor = Color.Gray
                picbg.BackColor = Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same preload-then-apply pattern for the colour saved as the 14th settings line.
    ''' </summary>
    Private Sub picalalarmstarts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picalalarmstarts.Click
        colorchoice.Color = picalalarmstarts.BackColor

        If colorchoice.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            picalalarmstarts.BackColor = colorchoice.Color
            picalalarmstarts.BackColor = colorchoice.Color

        End If
    End Sub
End Class
