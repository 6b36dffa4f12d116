''' <summary>
''' Builds a plain-text key=value settings file for a removable card and writes it to that card's
''' root when Button1 is clicked. WndProc watches Windows device-change messages. On an arrival, it
''' scans the ready removable drives, points TextBox1 at s1config.bin on that drive, shows the
''' drive's size and free space, and enables the controls; a removal disables them again.
''' Button1_Click turns each radio-button group and track bar into one line in RichTextBox1 and
''' saves that text to the path in TextBox1, a path set by the arrival handler. The RadioButton3 and
''' RadioButton42 handlers keep some options apart by forcing other choices and disabling panels,
''' and every choice is carried across runs through My.Settings on close and load.
''' </summary>
Public Class Form1



    ''' <summary>
    ''' Copies every radio button's Checked state and the four track bar values into My.Settings
    ''' under matching names. Form1_Load reads the same 49 properties back, so a control added to
    ''' one list also needs a setting and an entry in the other.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        With My.Settings
            .RadioButton1 = RadioButton1.Checked
            .RadioButton2 = RadioButton2.Checked
            .RadioButton3 = RadioButton3.Checked
            .RadioButton4 = RadioButton4.Checked
            .RadioButton5 = RadioButton5.Checked
            .RadioButton6 = RadioButton6.Checked
            .RadioButton7 = RadioButton7.Checked
            .RadioButton8 = RadioButton8.Checked
            .RadioButton9 = RadioButton9.Checked
            .RadioButton10 = RadioButton10.Checked
            .RadioButton11 = RadioButton11.Checked
            .RadioButton12 = RadioButton12.Checked
            .RadioButton13 = RadioButton13.Checked
            .RadioButton14 = RadioButton14.Checked
            .RadioButton15 = RadioButton15.Checked
            .RadioButton16 = RadioButton16.Checked
            .RadioButton17 = RadioButton17.Checked
            .RadioButton18 = RadioButton18.Checked
            .RadioButton19 = RadioButton19.Checked
            .RadioButton20 = RadioButton20.Checked
            .RadioButton21 = RadioButton21.Checked
            .RadioButton22 = RadioButton22.Checked
            .RadioButton23 = RadioButton23.Checked
            .RadioButton24 = RadioButton24.Checked
            .RadioButton25 = RadioButton25.Checked
            .RadioButton26 = RadioButton26.Checked
            .RadioButton27 = RadioButton27.Checked
            .RadioButton28 = RadioButton28.Checked
            .RadioButton29 = RadioButton29.Checked
            .RadioButton30 = RadioButton30.Checked
            .RadioButton31 = RadioButton31.Checked
            .RadioButton32 = RadioButton32.Checked
            .RadioButton33 = RadioButton33.Checked
            .RadioButton34 = RadioButton34.Checked
            .RadioButton35 = RadioButton35.Checked
            .RadioButton36 = RadioButton36.Checked
            .RadioButton37 = RadioButton37.Checked
            .RadioButton38 = RadioButton38.Checked
            .RadioButton39 = RadioButton39.Checked
            .RadioButton40 = RadioButton40.Checked
            .RadioButton41 = RadioButton41.Checked
            .RadioButton42 = RadioButton42.Checked
            .RadioButton43 = RadioButton43.Checked
            .RadioButton44 = RadioButton44.Checked
            .RadioButton45 = RadioButton45.Checked
            .TrackBar1 = TrackBar1.Value
            .TrackBar2 = TrackBar2.Value
            .TrackBar3 = TrackBar3.Value
            .TrackBar4 = TrackBar4.Value
        End With
    End Sub

    ''' <summary>
    ''' Restores the state saved at closing. Assigning Checked fires the RadioButton3 and
    ''' RadioButton42 CheckedChanged handlers, which change other buttons. The buttons touched by
    ''' RadioButton3's handler all have higher numbers and are restored after it, but
    ''' RadioButton42's handler touches lower-numbered buttons that were already restored.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        With My.Settings
            RadioButton1.Checked = .RadioButton1
            RadioButton2.Checked = .RadioButton2
            RadioButton3.Checked = .RadioButton3
            RadioButton4.Checked = .RadioButton4
            RadioButton5.Checked = .RadioButton5
            RadioButton6.Checked = .RadioButton6
            RadioButton7.Checked = .RadioButton7
            RadioButton8.Checked = .RadioButton8
            RadioButton9.Checked = .RadioButton9
            RadioButton10.Checked = .RadioButton10
            RadioButton11.Checked = .RadioButton11
            RadioButton12.Checked = .RadioButton12
            RadioButton13.Checked = .RadioButton13
            RadioButton14.Checked = .RadioButton14
            RadioButton15.Checked = .RadioButton15
            RadioButton16.Checked = .RadioButton16
            RadioButton17.Checked = .RadioButton17
            RadioButton18.Checked = .RadioButton18
            RadioButton19.Checked = .RadioButton19
            RadioButton20.Checked = .RadioButton20
            RadioButton21.Checked = .RadioButton21
            RadioButton22.Checked = .RadioButton22
            RadioButton23.Checked = .RadioButton23
            RadioButton24.Checked = .RadioButton24
            RadioButton25.Checked = .RadioButton25
            RadioButton26.Checked = .RadioButton26
            RadioButton27.Checked = .RadioButton27
            RadioButton28.Checked = .RadioButton28
            RadioButton29.Checked = .RadioButton29
            RadioButton30.Checked = .RadioButton30
            RadioButton31.Checked = .RadioButton31
            RadioButton32.Checked = .RadioButton32
            RadioButton33.Checked = .RadioButton33
            RadioButton34.Checked = .RadioButton34
            RadioButton35.Checked = .RadioButton35
            RadioButton36.Checked = .RadioButton36
            RadioButton37.Checked = .RadioButton37
            RadioButton38.Checked = .RadioButton38
            RadioButton39.Checked = .RadioButton39
            RadioButton40.Checked = .RadioButton40
            RadioButton41.Checked = .RadioButton41
            RadioButton42.Checked = .RadioButton42
            RadioButton43.Checked = .RadioButton43
            RadioButton44.Checked = .RadioButton44
            RadioButton45.Checked = .RadioButton45
            ' TrackBar.Value throws ArgumentOutOfRangeException when the stored number lies
            ' outside the bar's Minimum to Maximum range, so each setting's default must fit the
            ' range set on the bar.
            TrackBar1.Value = .TrackBar1
            TrackBar2.Value = .TrackBar2
            TrackBar3.Value = .TrackBar3
            TrackBar4.Value = .TrackBar4
        End With
    End Sub

    ''' <summary>
    ''' wParam codes of the Windows WM_DEVICECHANGE message; WndProc acts only on DBT_DEVICEARRIVAL
    ''' and DBT_DEVICEREMOVECOMPLETE. DBT_CONFIGCHANGED is written in decimal, 24 being &amp;H18.
    ''' </summary>
    Enum WM_DEVICECHANGE_WPPARAMS As Integer
        DBT_CONFIGCHANGECANCELED = &H19
        DBT_CONFIGCHANGED = 24
        DBT_CUSTOMEVENT = &H8006
        DBT_DEVICEARRIVAL = &H8000
        DBT_DEVICEQUERYREMOVE = &H8001
        DBT_DEVICEQUERYREMOVEFAILED = &H8002
        DBT_DEVICEREMOVECOMPLETE = &H8004
        DBT_DEVICEREMOVEPENDING = &H8003
        DBT_DEVICETYPESPECIFIC = &H8005
        DBT_DEVNODES_CHANGED = &H7
        DBT_QUERYCHANGECONFIG = &H17
        DBT_USERDEFINED = &HFFFF
    End Enum
    ''' <summary>
    ''' 537 is &amp;H219, the Windows WM_DEVICECHANGE message number, and it is compared against
    ''' every message the form receives.
    ''' </summary>
    Private WM_DEVICECHANGE As Integer = 537



    ''' <summary>
    ''' Intercepts device-change notifications sent to the form's window. Every message, handled or
    ''' not, is passed on to the base WndProc at the end so that normal form processing continues.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_DEVICECHANGE Then

            Select Case m.WParam

                ' If several removable drives are ready, each one overwrites the fields, so the
                ' last drive enumerated sets the path and sizes.
                Case WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEARRIVAL ' device add
                    ' The arrival message is not inspected for which drive arrived, so all drives
                    ' are scanned, and any ready removable drive qualifies, including one that was
                    ' already plugged in.
                    For Each drive As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives

                        If drive.IsReady = True And drive.DriveType = IO.DriveType.Removable Then
                            ' DriveInfo.Name is the root with a trailing backslash, such as E:\,
                            ' which gives E:\s1config.bin; Button1_Click saves to exactly this
                            ' text.
                            TextBox1.Text = drive.Name & "s1config.bin"
                            TextBox1.BackColor = Color.Lime
                            TextBox1.ForeColor = Color.Black
                            TabControl1.Enabled = True
                            Button1.Enabled = True
                            Button1.Visible = True
                            PictureBox1.Image = My.Resources.Image9

                            ' 1073741824 is 1024^3 bytes. An 8 GiB card of 8589934592 bytes shows
                            ' Total Size 8.00 GB, while anything smaller falls to the MB branch,
                            ' so 536870912 bytes shows Total Size 512.00 MB.
                            If drive.TotalSize >= 1073741824 Then
                                Dim tSgb As Double = drive.TotalSize / 1024 / 1024 / 1024
                                TextBox2.Text = "Total Size " & FormatNumber(tSgb, 2) & " GB"
                            ElseIf drive.TotalSize <= 1073741823 Then
                                Dim tSmb As Double = drive.TotalSize / 1024 / 1024
                                TextBox2.Text = "Total Size " & FormatNumber(tSmb, 2) & " MB"
                            End If

                            ' The branches are tested in order, so the 40 MiB check (41943040
                            ' bytes) is reached before the general MB branch. For example,
                            ' 31457280 bytes free (30 MiB) gives the low-space warning, while
                            ' 524288000 bytes gives Free Space 500.00 MB.
                            If drive.AvailableFreeSpace >= 1073741824 Then
                                Dim fSgb As Double = drive.AvailableFreeSpace / 1024 / 1024 / 1024
                                TextBox3.Text = "Free Space " & FormatNumber(fSgb, 2) & " GB"
                                TextBox3.BackColor = Color.Black
                            ElseIf drive.AvailableFreeSpace <= 41943040 Then
                                TextBox3.BackColor = Color.Red
                                TextBox3.Text = ">>LOW SPACE<<"
                                ' Hiding Button1 keeps the file from being written to a nearly
                                ' full card. The button stays Enabled, and only a later arrival
                                ' with enough space makes it visible again.
                                Button1.Visible = False
                                MessageBox.Show("SD card must have atleast 40MB of free space" & vbNewLine & "Please free up space and try again")
                            ElseIf drive.AvailableFreeSpace <= 1073741823 Then
                                Dim fSmb As Double = drive.AvailableFreeSpace / 1024 / 1024
                                TextBox3.Text = "Free Space " & FormatNumber(fSmb, 2) & " MB"
                                TextBox3.BackColor = Color.Black
                            End If

                        End If
                    Next

                ' Every removal resets the UI, whichever device left, and disabling Button1 keeps
                ' the old path from being written.
                Case WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEREMOVECOMPLETE ' device Remove
                    TextBox1.Text = "Plug in USB, Restart Camera"
                    TextBox1.BackColor = Color.Crimson
                    TextBox1.ForeColor = Color.Gold
                    TabControl1.Enabled = False
                    Button1.Enabled = False
                    PictureBox1.Image = My.Resources.Image09

            End Select

        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Rebuilds the whole configuration file in RichTextBox1 from scratch on every click, writing
    ''' one key=value line per option group in a fixed order, and then saves it to the card.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        RichTextBox1.Clear()
        ' The colons are escaped so that they are written literally, instead of being replaced by
        ' the current culture's time separator.
        RichTextBox1.AppendText("datetime=" & Format(Now, "yyyy\:MM\:dd HH\:mm\:ss" & vbNewLine))
        ' Each group maps its buttons to values through If/ElseIf. If no button in a group is
        ' checked, that key is left out of the file rather than written with a default value.
        If RadioButton1.Checked Then
            RichTextBox1.AppendText("datestamp=off" & vbNewLine)
        ElseIf RadioButton2.Checked Then
            RichTextBox1.AppendText("datestamp=on" & vbNewLine)
        End If
        If RadioButton3.Checked Then
            RichTextBox1.AppendText("motiondetect=off" & vbNewLine)
        ElseIf RadioButton4.Checked Then
            RichTextBox1.AppendText("motiondetect=on" & vbNewLine)
        End If
        If RadioButton5.Checked Then
            RichTextBox1.AppendText("looprecord=off" & vbNewLine)
        ElseIf RadioButton6.Checked Then
            RichTextBox1.AppendText("looprecord=on" & vbNewLine)
        End If
        If RadioButton7.Checked Then
            RichTextBox1.AppendText("hz=50" & vbNewLine)
        ElseIf RadioButton8.Checked Then
            RichTextBox1.AppendText("hz=60" & vbNewLine)
        End If
        If RadioButton9.Checked Then
            RichTextBox1.AppendText("recordingindicator=off" & vbNewLine)
        ElseIf RadioButton10.Checked Then
            RichTextBox1.AppendText("recordingindicator=on" & vbNewLine)
        End If
        If RadioButton11.Checked Then
            RichTextBox1.AppendText("videodatarate=7m" & vbNewLine)
        ElseIf RadioButton12.Checked Then
            RichTextBox1.AppendText("videodatarate=10m" & vbNewLine)
        End If
        If RadioButton13.Checked Then
            RichTextBox1.AppendText("sensorrotate=off" & vbNewLine)
        ElseIf RadioButton14.Checked Then
            RichTextBox1.AppendText("sensorrotate=on" & vbNewLine)
        End If
        If RadioButton15.Checked Then
            RichTextBox1.AppendText("voicemode=off" & vbNewLine)
        ElseIf RadioButton16.Checked Then
            RichTextBox1.AppendText("voicemode=on" & vbNewLine)
        End If
        If RadioButton17.Checked Then
            RichTextBox1.AppendText("tvmode=pal" & vbNewLine)
        ElseIf RadioButton18.Checked Then
            RichTextBox1.AppendText("tvmode=ntsc" & vbNewLine)
        End If
        If RadioButton19.Checked Then
            RichTextBox1.AppendText("display=off" & vbNewLine)
        ElseIf RadioButton20.Checked Then
            RichTextBox1.AppendText("display=on" & vbNewLine)
        End If
        If RadioButton21.Checked Then
            RichTextBox1.AppendText("photosize=1m" & vbNewLine)
        ElseIf RadioButton22.Checked Then
            RichTextBox1.AppendText("photosize=2m" & vbNewLine)
        ElseIf RadioButton23.Checked Then
            RichTextBox1.AppendText("photosize=3m" & vbNewLine)
        End If
        If RadioButton24.Checked Then
            RichTextBox1.AppendText("moviesize=vga" & vbNewLine)
        ElseIf RadioButton25.Checked Then
            RichTextBox1.AppendText("moviesize=480p" & vbNewLine)
        ElseIf RadioButton26.Checked Then
            RichTextBox1.AppendText("moviesize=720p" & vbNewLine)
        End If
        If RadioButton27.Checked Then
            RichTextBox1.AppendText("continueshot=1" & vbNewLine)
        ElseIf RadioButton28.Checked Then
            RichTextBox1.AppendText("continueshot=2" & vbNewLine)
        ElseIf RadioButton29.Checked Then
            RichTextBox1.AppendText("continueshot=3" & vbNewLine)
        End If
        If RadioButton30.Checked Then
            RichTextBox1.AppendText("videocliplength=3min" & vbNewLine)
        ElseIf RadioButton31.Checked Then
            RichTextBox1.AppendText("videocliplength=5min" & vbNewLine)
        ElseIf RadioButton32.Checked Then
            RichTextBox1.AppendText("videocliplength=10min" & vbNewLine)
        ElseIf RadioButton33.Checked Then
            RichTextBox1.AppendText("videocliplength=15min" & vbNewLine)
        End If
        If RadioButton34.Checked Then
            RichTextBox1.AppendText("autopoweroff=none" & vbNewLine)
        ElseIf RadioButton35.Checked Then
            RichTextBox1.AppendText("autopoweroff=30s" & vbNewLine)
        ElseIf RadioButton36.Checked Then
            RichTextBox1.AppendText("autopoweroff=60s" & vbNewLine)
        ElseIf RadioButton37.Checked Then
            RichTextBox1.AppendText("autopoweroff=180s" & vbNewLine)
        End If
        If RadioButton38.Checked Then
            RichTextBox1.AppendText("audio=off" & vbNewLine)
        ElseIf RadioButton39.Checked Then
            RichTextBox1.AppendText("audio=low" & vbNewLine)
        ElseIf RadioButton40.Checked Then
            RichTextBox1.AppendText("audio=medium" & vbNewLine)
        ElseIf RadioButton41.Checked Then
            RichTextBox1.AppendText("audio=high" & vbNewLine)
        End If
        If RadioButton42.Checked Then
            RichTextBox1.AppendText("selftime=off" & vbNewLine)
        ElseIf RadioButton43.Checked Then
            RichTextBox1.AppendText("selftime=10s" & vbNewLine)
        ElseIf RadioButton44.Checked Then
            RichTextBox1.AppendText("selftime=20s" & vbNewLine)
        ElseIf RadioButton45.Checked Then
            RichTextBox1.AppendText("selftime=60s" & vbNewLine)
        End If
        ' Track bars map positions to values. For example, TrackBar2 positions 0 to 4 become ev=-2
        ' through ev=2, so the middle position 2 writes ev=0. A position with no matching branch
        ' writes no line.
        If TrackBar1.Value = 0 Then
            RichTextBox1.AppendText("color=mono" & vbNewLine)
        ElseIf TrackBar1.Value = 1 Then
            RichTextBox1.AppendText("color=standard" & vbNewLine)
        ElseIf TrackBar1.Value = 2 Then
            RichTextBox1.AppendText("color=sepia" & vbNewLine)
        End If
        If TrackBar2.Value = 0 Then
            RichTextBox1.AppendText("ev=-2" & vbNewLine)
        ElseIf TrackBar2.Value = 1 Then
            RichTextBox1.AppendText("ev=-1" & vbNewLine)
        ElseIf TrackBar2.Value = 2 Then
            RichTextBox1.AppendText("ev=0" & vbNewLine)
        ElseIf TrackBar2.Value = 3 Then
            RichTextBox1.AppendText("ev=1" & vbNewLine)
        ElseIf TrackBar2.Value = 4 Then
            RichTextBox1.AppendText("ev=2" & vbNewLine)
        End If
        If TrackBar3.Value = 0 Then
            RichTextBox1.AppendText("staturation=low" & vbNewLine)
        ElseIf TrackBar3.Value = 1 Then
            RichTextBox1.AppendText("staturation=normal" & vbNewLine)
        ElseIf TrackBar3.Value = 2 Then
            RichTextBox1.AppendText("staturation=high" & vbNewLine)
        End If
        If TrackBar4.Value = 0 Then
            RichTextBox1.AppendText("wb=cloudy" & vbNewLine)
        ElseIf TrackBar4.Value = 1 Then
            RichTextBox1.AppendText("wb=daylight" & vbNewLine)
        ElseIf TrackBar4.Value = 2 Then
            RichTextBox1.AppendText("wb=auto" & vbNewLine)
        ElseIf TrackBar4.Value = 3 Then
            RichTextBox1.AppendText("wb=tungsten" & vbNewLine)
        ElseIf TrackBar4.Value = 4 Then
            RichTextBox1.AppendText("wb=fluorescent" & vbNewLine)
        End If

        ' SaveFile with PlainText writes the text without RTF markup and replaces any existing
        ' file at the path in TextBox1, the path set by the arrival handler.
        If RichTextBox1.TextLength > 0 Then
            RichTextBox1.SaveFile(TextBox1.Text, RichTextBoxStreamType.PlainText)
            MessageBox.Show("Unplug USB and restart camera. Camera will update settings then shut off.")
        End If
    End Sub

    ''' <summary>
    ''' Keeps motion detection (RadioButton3 off, RadioButton4 on) apart from the panels labelled
    ''' Sound Recorder, Time Lapse Photos and Auto Shutoff. With motion detection off, those panels
    ''' are re-enabled and auto power-off is set to 30s. When it is switched on, voice mode, auto
    ''' power-off and the self-timer are forced to off or none, and their panels are disabled and
    ''' relabelled.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged

        If RadioButton3.Checked = True Then
            RadioButton35.Checked = True
            Panel8.Enabled = True
            Label8.Text = "Sound Recorder"
            Panel17.Enabled = True
            Label17.Text = "Time Lapse Photos"
            Panel15.Enabled = True
            Label15.Text = "Auto Shutoff"
            RadioButton3.BackColor = Color.Transparent
        ElseIf RadioButton3.Checked = False Then
            RadioButton3.BackColor = Color.Maroon
            ' Checking RadioButton42 here fires its handler, which re-enables Panel8 and Panel15.
            ' The Enabled = False lines therefore come after these assignments, so the disabled
            ' state is what remains.
            RadioButton15.Checked = True
            RadioButton34.Checked = True
            RadioButton42.Checked = True
            Panel8.Enabled = False
            Label8.Text = "DISABLED"
            Panel15.Enabled = False
            Label15.Text = "DISABLED"
            Panel17.Enabled = False
            Label17.Text = "DISABLED"
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the RadioButton3 rule for the self-timer, where RadioButton42 is selftime=off.
    ''' Turning the timer on forces motion detection off, voice mode off and auto power-off to none,
    ''' and disables the panels for motion detection, sound recording and auto shutoff.
    ''' </summary>
    Private Sub RadioButton42_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton42.CheckedChanged
        If RadioButton42.Checked = True Then
            RadioButton35.Checked = True
            Panel2.Enabled = True
            Label2.Text = "Motion Detect"
            Panel8.Enabled = True
            Label8.Text = "Sound Recorder"
            Panel15.Enabled = True
            Label15.Text = "Auto Shutoff"
            RadioButton42.BackColor = Color.Transparent
        ElseIf RadioButton42.Checked = False Then
            RadioButton42.BackColor = Color.Maroon
            ' Setting RadioButton3 fires its handler, which enables Panel8 and Panel15 and selects
            ' RadioButton35. The lines after this one undo that, so their order relative to this
            ' line matters.
            RadioButton3.Checked = True
            RadioButton15.Checked = True
            RadioButton34.Checked = True
            Panel2.Enabled = False
            Label2.Text = "DISABLED"
            Panel8.Enabled = False
            Label8.Text = "DISABLED"
            Panel15.Enabled = False
            Label15.Text = "DISABLED"
        End If
    End Sub

    ''' <summary>
    ''' Restores a fixed set of choices and clears RichTextBox1 without writing any file. Checking
    ''' RadioButton3 and RadioButton42 runs their handlers, which re-enable the panels they control.
    ''' The bar values map to color=standard, ev=0, staturation=normal and wb=auto in Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        RadioButton2.Checked = True
        RadioButton3.Checked = True
        RadioButton5.Checked = True
        RadioButton8.Checked = True
        RadioButton10.Checked = True
        RadioButton12.Checked = True
        RadioButton13.Checked = True
        RadioButton15.Checked = True
        RadioButton18.Checked = True
        RadioButton19.Checked = True
        RadioButton23.Checked = True
        RadioButton26.Checked = True
        RadioButton27.Checked = True
        RadioButton33.Checked = True
        RadioButton35.Checked = True
        RadioButton40.Checked = True
        RadioButton42.Checked = True
        TrackBar1.Value = 1
        TrackBar2.Value = 2
        TrackBar3.Value = 1
        TrackBar4.Value = 2
        RichTextBox1.Clear()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Help.Show()
    End Sub
End Class
