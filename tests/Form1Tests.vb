Imports System.Globalization
Imports System.Reflection
Imports _808_18_2020

''' <summary>
''' Form1's jobs, each on a shown Form1 with its buttons pressed as a user presses them. The camera's
''' card is a folder of the test's own, put where the arrival branch puts the card's path.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own unshown Form1, which
    ''' Dispose then disposes.
    ''' </summary>
    Private ReadOnly form As New Form1()
    ''' <summary>
    ''' Only a random name under the temp folder; nothing exists there until PlugInCard creates it.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    ''' <summary>
    ''' Counts modal forms closed by SaveToCamera's timer, so a test can check that exactly one box
    ''' appeared.
    ''' </summary>
    Private messagesShown As Integer

    Public Sub New()
        ' Every closing Form1 copies its choices into My.Settings; each test starts from the stored ones.
        _808_18_2020.My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test; the recursive delete also removes the config file the save
    ''' wrote.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
    End Sub

    Private Sub PlugInCard()
        ' The folder has to exist before Save to Camera can write its file into it.
        IO.Directory.CreateDirectory(folder)
        form.TextBox1.Text = IO.Path.Combine(folder, "s1config.bin")
        ' The tabs and save button start disabled, and clicks on disabled controls do nothing, so
        ' both are enabled as a card arrival would.
        form.TabControl1.Enabled = True
        form.Button1.Enabled = True
    End Sub

    Private Sub SendDeviceChange(eventCode As Integer)
        ' 537 is WM_DEVICECHANGE; the event code travels in WParam, as Windows sends it.
        Dim m As Message = Message.Create(form.Handle, 537, New IntPtr(eventCode), IntPtr.Zero)
        ' WndProc is protected, so reflection calls it directly and the form reacts without any
        ' real device.
        GetType(Form1).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {m})
    End Sub

    ''' <summary>Presses "Save to Camera", closes the message box it shows, and reads the file back.</summary>
    Private Function SaveToCamera() As String()
        ' A Windows Forms timer ticks on the UI thread, so its ticks still run inside the message
        ' loop of the modal box that blocks PerformClick.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        ' ToArray takes a copy first, because closing a form
                                        ' removes it from OpenForms while the loop walks it.
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToArray()
                                            messagesShown += 1
                                            box.Close()
                                        Next
                                    End Sub
            ' The timer is started before the click, because PerformClick does not return until
            ' the box it opens is closed.
            closer.Start()
            form.Button1.PerformClick()
        End Using
        ' Reads the path PlugInCard put in TextBox1.
        Return IO.File.ReadAllLines(form.TextBox1.Text)
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsPictureAndIcon()
        Dim app As New _808_18_2020.My.MyApplication()
        ' OnCreateMainForm is protected; calling it creates the startup form without running the
        ' application's message loop.
        GetType(_808_18_2020.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' MainForm is protected on WindowsFormsApplicationBase, so reflection reads it; Using
        ' disposes the form afterwards.
        Using main As Form = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
            Assert.IsType(Of Form1)(main)
            Assert.NotNull(DirectCast(main, Form1).PictureBox1.Image)
            Assert.NotNull(main.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsTheStoredChoicesAndClosingStoresTheFormsChoices()
        With _808_18_2020.My.Settings
            ' The settings are set before Show, because Load copies them into the controls.
            .RadioButton1 = True
            .RadioButton2 = False
            .TrackBar2 = 4
            form.Show()
            Assert.True(form.RadioButton1.Checked)
            Assert.False(form.RadioButton2.Checked)
            Assert.Equal(4, form.TrackBar2.Value)

            ' Enables the tabs, so the click on RadioButton7 takes effect.
            PlugInCard()
            form.RadioButton7.PerformClick()
            form.TrackBar3.Value = 0
            form.Close()
            ' RadioButton8 is RadioButton7's partner in its group, so it must be stored as
            ' unchecked.
            Assert.True(.RadioButton7)
            Assert.False(.RadioButton8)
            Assert.Equal(0, .TrackBar3)
        End With
    End Sub

    <Fact>
    Public Sub CameraPluggedInNeedsAReadyRemovableDrive()
        form.Show()
        ' The expected drive is the last one that is ready and removable; with none, the arrival
        ' should leave the form locked.
        Dim card As IO.DriveInfo = IO.DriveInfo.GetDrives().LastOrDefault(Function(d) d.IsReady AndAlso d.DriveType = IO.DriveType.Removable)
        SendDeviceChange(&H8000)
        If card Is Nothing Then
            Assert.Equal("Plug in USB, Restart Camera", form.TextBox1.Text)
            Assert.False(form.Button1.Enabled)
        Else
            ' A drive named "E:\" gives "E:\s1config.bin", since the drive's Name already ends in
            ' a backslash.
            Assert.Equal(card.Name & "s1config.bin", form.TextBox1.Text)
            Assert.True(form.TabControl1.Enabled)
        End If
    End Sub

    <Fact>
    Public Sub CameraRemovedLocksTheForm()
        form.Show()
        PlugInCard()
        Dim picture As Image = form.PictureBox1.Image
        SendDeviceChange(&H8004)
        Assert.Equal("Plug in USB, Restart Camera", form.TextBox1.Text)
        Assert.Equal(Color.Crimson, form.TextBox1.BackColor)
        Assert.Equal(Color.Gold, form.TextBox1.ForeColor)
        Assert.False(form.TabControl1.Enabled)
        Assert.False(form.Button1.Enabled)
        ' Removal swaps in a different Image object rather than keeping the arrival's picture.
        Assert.NotSame(picture, form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub SaveToCameraWritesTheChosenSettings()
        form.Show()
        PlugInCard()
        form.RadioButton1.PerformClick()
        form.RadioButton4.PerformClick()
        form.TrackBar1.Value = 0
        form.TrackBar2.Value = 4
        form.TrackBar4.Value = 0

        Dim lines As String() = SaveToCamera()
        Assert.Equal(1, messagesShown)
        ' The first line is "datetime=" followed by the local time, with colons between the date
        ' parts.
        Dim saved As Date = Date.ParseExact(lines(0).Substring("datetime=".Length), "yyyy:MM:dd HH:mm:ss", CultureInfo.InvariantCulture)
        ' The saved time drops fractions of a second, so it is never later than Now; 60 seconds
        ' allows for a slow run.
        Assert.InRange((Now - saved).TotalSeconds, 0, 60)
        ' The other 21 lines come in this fixed order and reflect the clicks and trackbar values
        ' set above.
        Assert.Equal({"datestamp=off", "motiondetect=on", "looprecord=off", "hz=60", "recordingindicator=on",
                      "videodatarate=10m", "sensorrotate=off", "voicemode=off", "tvmode=ntsc", "display=off",
                      "photosize=3m", "moviesize=720p", "continueshot=1", "videocliplength=15min",
                      "autopoweroff=none", "audio=medium", "selftime=off", "color=mono", "ev=2",
                      "staturation=normal", "wb=cloudy"}, lines.Skip(1))
        ' RichTextBox keeps line breaks as LF alone, so stripping CR lets the shown text equal the
        ' file's lines, each ending in one LF.
        Assert.Equal(String.Join(vbLf, lines) & vbLf, form.RichTextBox1.Text.Replace(vbCr, ""))
    End Sub

    <Fact>
    Public Sub GroupWithNoCheckedButtonWritesNoLine()
        ' With both buttons of the date-stamp group stored as unchecked, Load leaves that group
        ' without a choice.
        _808_18_2020.My.Settings.RadioButton1 = False
        _808_18_2020.My.Settings.RadioButton2 = False
        form.Show()
        PlugInCard()
        Dim lines As String() = SaveToCamera()
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("datestamp="))
        ' The other groups are still written, so only the empty group's line is left out.
        Assert.Contains("motiondetect=off", lines)
    End Sub

    <Fact>
    Public Sub MotionDetectAndTimeLapseExcludeEachOther()
        form.Show()
        PlugInCard()
        form.RadioButton4.PerformClick()
        ' Choosing RadioButton4 forces these three buttons on and locks the panels whose choices
        ' conflict with it.
        Assert.True(form.RadioButton15.Checked AndAlso form.RadioButton34.Checked AndAlso form.RadioButton42.Checked)
        For Each locked As Control In {form.Panel8, form.Panel15, form.Panel17}
            Assert.False(locked.Enabled)
        Next
        Assert.Equal({"DISABLED", "DISABLED", "DISABLED"}, {form.Label8.Text, form.Label15.Text, form.Label17.Text})
        ' RadioButton3 undoes the lock and gives the labels their captions back.
        form.RadioButton3.PerformClick()
        Assert.True(form.Panel8.Enabled AndAlso form.Panel15.Enabled AndAlso form.Panel17.Enabled)
        Assert.Equal({"Sound Recorder", "Auto Shutoff", "Time Lapse Photos"}, {form.Label8.Text, form.Label15.Text, form.Label17.Text})

        ' The other direction: RadioButton43 forces RadioButton3 and locks Panel2 along with
        ' Panels 8 and 15.
        form.RadioButton43.PerformClick()
        Assert.True(form.RadioButton3.Checked)
        For Each locked As Control In {form.Panel2, form.Panel8, form.Panel15}
            Assert.False(locked.Enabled)
        Next
        Assert.Equal("DISABLED", form.Label2.Text)
        form.RadioButton42.PerformClick()
        Assert.True(form.Panel2.Enabled AndAlso form.Panel8.Enabled AndAlso form.Panel15.Enabled)
        Assert.Equal("Motion Detect", form.Label2.Text)
    End Sub

    <Fact>
    Public Sub ResetPutsBackTheDesignersChoices()
        form.Show()
        PlugInCard()
        form.RadioButton1.PerformClick()
        form.RadioButton4.PerformClick()
        form.RadioButton24.PerformClick()
        form.TrackBar1.Value = 0
        form.TrackBar4.Value = 4
        form.RichTextBox1.AppendText("datestamp=off" & vbNewLine)

        form.Button2.PerformClick()
        ' This Form1 is never shown, so Load never runs and its controls keep the designer's
        ' values.
        Using designer As New Form1()
            ' Find searches nested containers too; Single requires exactly one control with each
            ' name from RadioButton1 to RadioButton45.
            For Each name As String In Enumerable.Range(1, 45).Select(Function(i) "RadioButton" & i)
                Assert.Equal(DirectCast(designer.Controls.Find(name, True).Single(), RadioButton).Checked,
                             DirectCast(form.Controls.Find(name, True).Single(), RadioButton).Checked)
            Next
            Assert.Equal({designer.TrackBar1.Value, designer.TrackBar2.Value, designer.TrackBar3.Value, designer.TrackBar4.Value},
                         {form.TrackBar1.Value, form.TrackBar2.Value, form.TrackBar3.Value, form.TrackBar4.Value})
        End Using
        Assert.True(form.Panel8.Enabled AndAlso form.Panel15.Enabled AndAlso form.Panel17.Enabled)
        ' Reset also empties the preview text that was appended above.
        Assert.Equal(0, form.RichTextBox1.TextLength)
    End Sub

    <Fact>
    Public Sub HelpButtonOpensTheHelpWindow()
        form.Show()
        form.Button3.PerformClick()
        ' Single fails unless exactly one Help window is open.
        Dim help As _808_18_2020.Help = Application.OpenForms.OfType(Of _808_18_2020.Help).Single()
        Assert.True(help.Visible)
        ' Closing it keeps the window from outliving the test.
        help.Close()
    End Sub
End Class
