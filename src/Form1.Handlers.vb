' Builds a camera settings text from the form's radio buttons, track bars and date-stamp text box,
' shows it in RichTextBox1, and saves it as plain text to a config file on a ready removable
' drive. The file name depends on which model button is chosen. Other handlers keep the form
' consistent. The date-stamp choice enables or clears TextBox3, and three options are coupled so
' that turning one on resets the other two to off. A reset button restores one default per group.
' Selecting a list entry opens the matching file under DCIM/100MEDIA on removable drives, and
' picking a model reveals the settings tabs.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim drives As DriveInfo() = DriveInfo.GetDrives
        Dim cameraFound As Boolean = False
        ' Every ready removable drive overwrites TextBox1, so with several attached the last one
        ' listed becomes the target. With none, no model prompt appears and nothing is saved.
        For Each drive As DriveInfo In drives
            ' A drive counts as the camera only when it is both ready and removable. Reaching this
            ' point is what later allows the save.
            If drive.IsReady And drive.DriveType = DriveType.Removable Then
                cameraFound = True
                ' RadioButton46 and RadioButton47 both produce c1config.bin, and RadioButton48
                ' produces c3config.bin. DriveInfo.Name already ends with a separator, so drive E
                ' gives E:\c1config.bin.
                If RadioButton46.Checked Then
                    TextBox1.Text = drive.Name & "c1config.bin"
                ElseIf RadioButton47.Checked Then
                    TextBox1.Text = drive.Name & "c1config.bin"
                ElseIf RadioButton48.Checked Then
                    TextBox1.Text = drive.Name & "c3config.bin"
                Else
                    ' Exit Sub leaves on the first removable drive, so this prompt appears at most
                    ' once per click and the earlier preview text is left untouched.
                    MessageBox.Show("Please select your camera model" & vbCrLf & "Norredex C1" & vbCrLf & "Norredex C2" & vbCrLf & "Norredex C3")
                    Exit Sub
                End If

            End If
        Next
        ' The preview is rebuilt from scratch on each click, and exactly this text becomes the
        ' file's contents.
        RichTextBox1.Clear()
        ' The time written is 30 seconds ahead of the click, so 14:05:40 becomes 14:06:10. The
        ' vbCrLf is part of the format pattern and is copied through literally, which ends the
        ' line.
        RichTextBox1.AppendText("datetime=" & Format(Now.AddSeconds(30), "yyyy:MM:dd HH:mm:ss" & vbCrLf))
        ' An empty stamp still writes the key, with a single space as its value.
        If TextBox3.Text.Length > 0 Then
            RichTextBox1.AppendText("videostamp=" & TextBox3.Text & vbCrLf)
        Else
            RichTextBox1.AppendText("videostamp= " & vbCrLf)
        End If
        ' Each group writes its key only when one of its listed buttons is checked. If none is
        ' checked, that key is left out of the file entirely.
        If RadioButton1.Checked Then
            RichTextBox1.AppendText("poweronrecord=off" & vbCrLf)
        ElseIf RadioButton2.Checked Then
            RichTextBox1.AppendText("poweronrecord=on" & vbCrLf)
        End If
        If RadioButton3.Checked Then
            RichTextBox1.AppendText("videosound=off" & vbCrLf)
        ElseIf RadioButton4.Checked Then
            RichTextBox1.AppendText("videosound=on" & vbCrLf)
        End If
        If RadioButton5.Checked Then
            RichTextBox1.AppendText("recordingindicator=off" & vbCrLf)
        ElseIf RadioButton6.Checked Then
            RichTextBox1.AppendText("recordingindicator=on" & vbCrLf)
        End If
        If RadioButton7.Checked Then
            RichTextBox1.AppendText("datestamp=off" & vbCrLf)
        ElseIf RadioButton8.Checked Then
            RichTextBox1.AppendText("datestamp=on" & vbCrLf)
        End If
        If RadioButton9.Checked Then
            RichTextBox1.AppendText("videocliplength=1min" & vbCrLf)
        ElseIf RadioButton10.Checked Then
            RichTextBox1.AppendText("videocliplength=3min" & vbCrLf)
        ElseIf RadioButton11.Checked Then
            RichTextBox1.AppendText("videocliplength=5min" & vbCrLf)
        ElseIf RadioButton12.Checked Then
            RichTextBox1.AppendText("videocliplength=10min" & vbCrLf)
        ElseIf RadioButton13.Checked Then
            RichTextBox1.AppendText("videocliplength=30min" & vbCrLf)
        End If
        If RadioButton14.Checked Then
            RichTextBox1.AppendText("tvmode=pal" & vbCrLf)
        ElseIf RadioButton15.Checked Then
            RichTextBox1.AppendText("tvmode=ntsc" & vbCrLf)
        End If
        If RadioButton16.Checked Then
            RichTextBox1.AppendText("hz=50" & vbCrLf)
        ElseIf RadioButton17.Checked Then
            RichTextBox1.AppendText("hz=60" & vbCrLf)
        End If
        If RadioButton18.Checked Then
            RichTextBox1.AppendText("motiondetect=off" & vbCrLf)
        ElseIf RadioButton19.Checked Then
            RichTextBox1.AppendText("motiondetect=on" & vbCrLf)
        End If
        If RadioButton20.Checked Then
            RichTextBox1.AppendText("moviesize=1080p" & vbCrLf)
        ElseIf RadioButton21.Checked Then
            RichTextBox1.AppendText("moviesize=720p60fps" & vbCrLf)
        End If
        If RadioButton22.Checked Then
            RichTextBox1.AppendText("lapsetime=off" & vbCrLf)
        ElseIf RadioButton23.Checked Then
            RichTextBox1.AppendText("lapsetime=5s" & vbCrLf)
        ElseIf RadioButton24.Checked Then
            RichTextBox1.AppendText("lapsetime=15s" & vbCrLf)
        ElseIf RadioButton25.Checked Then
            RichTextBox1.AppendText("lapsetime=30s" & vbCrLf)
        ElseIf RadioButton26.Checked Then
            RichTextBox1.AppendText("lapsetime=60s" & vbCrLf)
        End If
        If RadioButton27.Checked Then
            RichTextBox1.AppendText("photosize=1m" & vbCrLf)
        ElseIf RadioButton28.Checked Then
            RichTextBox1.AppendText("photosize=2m" & vbCrLf)
        ElseIf RadioButton29.Checked Then
            RichTextBox1.AppendText("photosize=3m" & vbCrLf)
        End If
        If RadioButton30.Checked Then
            RichTextBox1.AppendText("autopoweroff=none" & vbCrLf)
        ElseIf RadioButton31.Checked Then
            RichTextBox1.AppendText("autopoweroff=30s" & vbCrLf)
        ElseIf RadioButton32.Checked Then
            RichTextBox1.AppendText("autopoweroff=60s" & vbCrLf)
        ElseIf RadioButton33.Checked Then
            RichTextBox1.AppendText("autopoweroff=180s" & vbCrLf)
        End If
        If RadioButton34.Checked Then
            RichTextBox1.AppendText("selftime=off" & vbCrLf)
        ElseIf RadioButton35.Checked Then
            RichTextBox1.AppendText("selftime=5s" & vbCrLf)
        ElseIf RadioButton36.Checked Then
            RichTextBox1.AppendText("selftime=10s" & vbCrLf)
        ElseIf RadioButton37.Checked Then
            RichTextBox1.AppendText("selftime=30s" & vbCrLf)
        ElseIf RadioButton38.Checked Then
            RichTextBox1.AppendText("selftime=60s" & vbCrLf)
        End If
        If RadioButton39.Checked Then
            RichTextBox1.AppendText("continueshot=1" & vbCrLf)
        ElseIf RadioButton40.Checked Then
            RichTextBox1.AppendText("continueshot=2" & vbCrLf)
        ElseIf RadioButton41.Checked Then
            RichTextBox1.AppendText("continueshot=3" & vbCrLf)
        End If
        If RadioButton42.Checked Then
            RichTextBox1.AppendText("gsensor=off" & vbCrLf)
        ElseIf RadioButton43.Checked Then
            RichTextBox1.AppendText("gsensor=low" & vbCrLf)
        ElseIf RadioButton44.Checked Then
            RichTextBox1.AppendText("gsensor=normal" & vbCrLf)
        ElseIf RadioButton45.Checked Then
            RichTextBox1.AppendText("gsensor=high" & vbCrLf)
        End If

        ' Each track bar position maps to one word. For TrackBar1, 0, 1 and 2 give low, normal and
        ' high, and any other value writes no saturation line.
        If TrackBar1.Value = 0 Then
            RichTextBox1.AppendText("saturation=low" & vbCrLf)
        ElseIf TrackBar1.Value = 1 Then
            RichTextBox1.AppendText("saturation=normal" & vbCrLf)
        ElseIf TrackBar1.Value = 2 Then
            RichTextBox1.AppendText("saturation=high" & vbCrLf)
        End If
        If TrackBar2.Value = 0 Then
            RichTextBox1.AppendText("wb=night" & vbCrLf)
        ElseIf TrackBar2.Value = 1 Then
            RichTextBox1.AppendText("wb=normal" & vbCrLf)
        ElseIf TrackBar2.Value = 2 Then
            RichTextBox1.AppendText("wb=day" & vbCrLf)
        End If
        ' Eleven positions map to uneven EV steps. Position 0 gives -3 and position 1 gives -2,
        ' skipping -2.5, while the middle positions move in 0.5 steps. Position 5 gives ev=0, the
        ' value Button2 restores.
        If TrackBar3.Value = 0 Then
            RichTextBox1.AppendText("ev=-3" & vbCrLf)
        ElseIf TrackBar3.Value = 1 Then
            RichTextBox1.AppendText("ev=-2" & vbCrLf)
        ElseIf TrackBar3.Value = 2 Then
            RichTextBox1.AppendText("ev=-1.5" & vbCrLf)
        ElseIf TrackBar3.Value = 3 Then
            RichTextBox1.AppendText("ev=-1" & vbCrLf)
        ElseIf TrackBar3.Value = 4 Then
            RichTextBox1.AppendText("ev=-0.5" & vbCrLf)
        ElseIf TrackBar3.Value = 5 Then
            RichTextBox1.AppendText("ev=0" & vbCrLf)
        ElseIf TrackBar3.Value = 6 Then
            RichTextBox1.AppendText("ev=0.5" & vbCrLf)
        ElseIf TrackBar3.Value = 7 Then
            RichTextBox1.AppendText("ev=1" & vbCrLf)
        ElseIf TrackBar3.Value = 8 Then
            RichTextBox1.AppendText("ev=1.5" & vbCrLf)
        ElseIf TrackBar3.Value = 9 Then
            RichTextBox1.AppendText("ev=2" & vbCrLf)
        ElseIf TrackBar3.Value = 10 Then
            RichTextBox1.AppendText("ev=3" & vbCrLf)
        End If
        ' The datetime line is always appended, so this branch runs whenever the drive loop above
        ' found a camera and did not exit.
        If cameraFound And RichTextBox1.TextLength > 0 Then

            ' The text goes to the path chosen by the last matching drive in the loop above.
            RichTextBox1.SaveFile(TextBox1.Text, RichTextBoxStreamType.PlainText)

            MessageBox.Show("Unplug USB and restart camera." & vbCrLf & "Red led blinks for 10 seconds then camera shuts off." & vbCrLf & "Update complete.")
        Else
            ' This branch is reached when no ready removable drive was found.
            MessageBox.Show("Plug in USB, Restart Camera")
        End If

    End Sub

    ''' <summary>
    ''' This fires only for RadioButton7's change but decides by reading RadioButton8. Clearing
    ''' TextBox3 makes the next save write a blank videostamp.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton8.Checked = True Then
            TextBox3.Enabled = True
            Label15.Text = "Add Date Stamp Logo Below"

        Else
            TextBox3.Enabled = False
            Label15.Text = "Date Stamp Logo (Disabled)"
            TextBox3.Clear()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' With YesNo only Yes or No can come back. Yes falls through to the reset, and No leaves
        ' everything as it was.
        Dim result As MsgBoxResult = MsgBox("This will reset all buttons to default settings" & vbCrLf & "Do you wish to continue?", MsgBoxStyle.YesNo)
        If result = MsgBoxResult.Yes Then
        ElseIf result = MsgBoxResult.No Then
            Exit Sub
        End If
        ' One button per group is checked as its default. Checking RadioButton18, RadioButton22
        ' and RadioButton42 together matches the coupling handlers below, so those handlers make
        ' no further changes.
        RadioButton2.Checked = True
        RadioButton4.Checked = True
        RadioButton6.Checked = True
        RadioButton8.Checked = True
        RadioButton13.Checked = True
        RadioButton15.Checked = True
        RadioButton17.Checked = True
        RadioButton18.Checked = True
        RadioButton20.Checked = True
        RadioButton22.Checked = True
        RadioButton29.Checked = True
        RadioButton31.Checked = True
        RadioButton34.Checked = True
        RadioButton39.Checked = True
        RadioButton42.Checked = True
        ' These positions give saturation=normal, wb=normal and ev=0.
        TrackBar1.Value = 1
        TrackBar2.Value = 1
        TrackBar3.Value = 5
        ' The stamp text is cleared even though RadioButton8, the datestamp=on choice, stays
        ' checked.
        TextBox3.Text = ""
        RichTextBox1.Clear()
    End Sub

    ''' <summary>
    ''' RadioButton18, RadioButton22 and RadioButton42 write the off value for motiondetect,
    ''' lapsetime and gsensor, so switching any one of them on forces the other two back to off. For
    ''' example, picking a 5s lapse time unchecks RadioButton22, and this pair of handlers then
    ''' checks RadioButton18 and RadioButton42. Setting a button to checked never re-enters its own
    ''' unchecked branch, so these handlers do not loop.
    ''' </summary>
    Private Sub RadioButton18_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked = False Then
            RadioButton22.Checked = True
            RadioButton42.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same coupling as above, triggered when lapse time leaves off.
    ''' </summary>
    Private Sub RadioButton22_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked = False Then
            RadioButton18.Checked = True
            RadioButton42.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same coupling, triggered when gsensor leaves off.
    ''' </summary>
    Private Sub RadioButton42_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton42.CheckedChanged
        If RadioButton42.Checked = False Then
            RadioButton18.Checked = True
            RadioButton22.Checked = True
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Help.Show()
    End Sub

    ''' <summary>
    ''' For each ready removable drive, the path is built as drive, then DCIM/100MEDIA, then the
    ''' selected entry, for example E:\DCIM/100MEDIA\ plus the entry's text. That path is handed to
    ''' Process.Start. With two such drives the file is opened once per drive.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim drives As DriveInfo() = DriveInfo.GetDrives
        For Each drive As DriveInfo In drives
            ' The null check is evaluated inside the loop, so clearing the selection opens
            ' nothing.
            If drive.IsReady And drive.DriveType = DriveType.Removable And ListBox1.SelectedItem IsNot Nothing Then
                Dim recordingPath As String = Path.Combine(drive.Name & "DCIM/100MEDIA", ListBox1.SelectedItem.ToString)
                System.Diagnostics.Process.Start(recordingPath)
            End If
        Next
    End Sub


    ''' <summary>
    ''' This runs on both check and uncheck of any of the three model buttons. It only ever shows
    ''' the tabs and never hides them again.
    ''' </summary>
    Private Sub RadioButton46_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton46.CheckedChanged, RadioButton47.CheckedChanged, RadioButton48.CheckedChanged
        TabControl1.Visible = True
    End Sub

    ''' <summary>
    ''' The Windows message sent when a device is added to or removed from the system.
    ''' </summary>
    Private Const WM_DEVICECHANGE As Integer = &H219

    ''' <summary>
    ''' These are the wParam codes carried by WM_DEVICECHANGE, written as decimal forms of the
    ''' Windows DBT_ constants. For example, DBT_DEVICEARRIVAL 32768 is &amp;H8000 and
    ''' DBT_DEVICEREMOVECOMPLETE 32772 is &amp;H8004.
    ''' </summary>
    Public Enum WM_DEVICECHANGE_WPPARAMS As Integer
        DBT_CONFIGCHANGECANCELED = 25
        DBT_CONFIGCHANGED = 24
        DBT_CUSTOMEVENT = 32774
        DBT_DEVICEARRIVAL = 32768
        DBT_DEVICEQUERYREMOVE = 32769
        DBT_DEVICEQUERYREMOVEFAILED = 32770
        DBT_DEVICEREMOVECOMPLETE = 32772
        DBT_DEVICEREMOVEPENDING = 32771
        DBT_DEVICETYPESPECIFIC = 32773
        DBT_DEVNODES_CHANGED = 7
        DBT_QUERYCHANGECONFIG = 23
        DBT_USERDEFINED = 65535
    End Enum
End Class
