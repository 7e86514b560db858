' Keeps the form's choices between runs and reacts to removable drives being plugged in or
' removed. On load it reads 45 radio-button states, three trackbar values and the rich-text
' contents from My.Settings, and on closing it writes the same values back in the same order, so
' both lists must change together. WndProc watches device-change messages. On arrival it fills
' ListBox1 with the files in a fixed media folder on each ready removable drive and shows size and
' free-space readouts. On removal it hides the controls again and shows a prompt.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses on this form bind directly to these controls' events.
    ''' </summary>
    Friend WithEvents Panel12 As Panel
    Friend WithEvents RadioButton33 As RadioButton
    Friend WithEvents RadioButton32 As RadioButton
    Friend WithEvents RadioButton31 As RadioButton
    Friend WithEvents RadioButton30 As RadioButton
    Friend WithEvents Panel11 As Panel
    Friend WithEvents RadioButton29 As RadioButton
    Friend WithEvents RadioButton28 As RadioButton
    Friend WithEvents RadioButton27 As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents TrackBar3 As TrackBar
    Friend WithEvents TrackBar2 As TrackBar
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label38 As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label37 As Label
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents PictureBox1 As PictureBox

    ''' <summary>
    ''' Copies each radio button's Checked flag into the My.Settings property of the same name.
    ''' RadioButton46 to RadioButton48 are not saved, so they start from their default state on
    ''' every run.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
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
        End With
        ' Trackbar values are stored as strings, so Form1_Load must convert them back with CInt.
        My.Settings.TrackBar1 = CStr(TrackBar1.Value)
        My.Settings.TrackBar2 = CStr(TrackBar2.Value)
        My.Settings.TrackBar3 = CStr(TrackBar3.Value)
        My.Settings.RichTextBox1 = RichTextBox1.Text

    End Sub
    ''' <summary>
    ''' Restores the values saved in Form1_FormClosing. Radio buttons in one container uncheck each
    ''' other automatically, so if settings ever marked two buttons in a group, the one assigned
    ''' later would win.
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
        End With
        ' CInt throws if the stored string is not numeric. Assigning a value outside the
        ' trackbar's Minimum..Maximum range raises ArgumentOutOfRangeException, so the stored
        ' value must stay within that range.
        TrackBar1.Value = CInt(My.Settings.TrackBar1)
        TrackBar2.Value = CInt(My.Settings.TrackBar2)
        TrackBar3.Value = CInt(My.Settings.TrackBar3)
        RichTextBox1.Text = My.Settings.RichTextBox1
        Dim Expiration As Date
        Expiration = #12/27/2020#
        ' Only shows a notice once the fixed date has passed; loading continues and nothing is
        ' disabled.
        If Date.Now > Expiration Then
            MessageBox.Show("Sorry, this app expired on 12/27/2020" & vbCrLf & "You can continue to use it but it will no longer be updated." & vbCrLf & "Thank you from quavoVan.example" & vbCrLf & vbCrLf & "Norredex Configuration 2020 v1.0.0.5")

        End If
    End Sub
    ''' <summary>
    ''' Handles device-change notifications before passing every message, handled or not, to the
    ''' base form.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_DEVICECHANGE Then
            ' Only arrival and remove-complete events are acted on; any other device-change code
            ' falls through to the base call.
            Select Case m.WParam
                Case WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEARRIVAL
                    ' The list is rebuilt from scratch on each arrival, so it reflects only the
                    ' drives present now.
                    ListBox1.Items.Clear()
                    Dim drives() As System.IO.DriveInfo
                    drives = System.IO.DriveInfo.GetDrives()

                    For Each drive As System.IO.DriveInfo In drives
                        Dim filePath As String
                        Dim GB As Double
                        Dim MB As Double
                        Dim FreeGB As Double
                        Dim FreeMB As Double
                        ' Drives that are not ready or not removable are skipped. With several
                        ' removable drives, ListBox1 gathers files from all of them, while the
                        ' text boxes end up describing the last one processed.
                        If drive.IsReady = True And drive.DriveType = System.IO.DriveType.Removable Then
                            ' The folder is created if absent so that the following GetFiles call
                            ' cannot fail on a missing directory. A freshly inserted card
                            ' therefore gets this folder written to it.
                            If Not System.IO.Directory.Exists(drive.Name & "DCIM/100MEDIA") Then
                                System.IO.Directory.CreateDirectory(drive.Name & "DCIM/100MEDIA")
                            End If
                            ' Only file names are listed, not full paths, and subfolders are not
                            ' searched.
                            Dim files() As String = System.IO.Directory.GetFiles(drive.Name & "DCIM/100MEDIA")
                            For Each filePath In files
                                ListBox1.Items.Add(System.IO.Path.GetFileName(filePath))
                            Next
                            ' The tab control appears only if one of the three mode buttons was
                            ' already checked; otherwise the user must pick one first.
                            If RadioButton46.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Then
                                TabControl1.Visible = True
                            Else
                                TabControl1.Visible = False
                            End If
                            TextBox1.Text = drive.Name
                            TextBox1.BackColor = Color.LimeGreen
                            TextBox1.ForeColor = Color.Black
                            Button1.Visible = True
                            Button2.Visible = True
                            RadioButton46.Visible = True
                            RadioButton47.Visible = True
                            RadioButton48.Visible = True
                            PictureBox1.Image = My.Resources.Norredex1

                            ' 1073741824 is 1024 cubed. A 16 GiB card (17179869184 bytes) divides
                            ' down to 16.00 GB. Anything smaller takes the MB branch instead, e.g.
                            ' 536870912 bytes gives 512.00 MB.
                            If drive.TotalSize >= 1073741824 Then
                                GB = ((drive.TotalSize / 1024) / 1024) / 1024
                                TextBox2.Text = "Total Size " & FormatNumber(GB, 2) & " GB"
                            ElseIf drive.TotalSize <= 1073741823 Then
                                MB = (drive.TotalSize / 1024) / 1024
                                TextBox2.Text = "Total Size " & FormatNumber(MB, 2) & " MB"
                            End If

                            ' Free space is shown in GB from 1 GiB upward. The low-space test must
                            ' come before the MB branch, because everything at or under 40 MiB
                            ' would also match it.
                            If drive.AvailableFreeSpace >= 1073741824 Then
                                FreeGB = ((drive.AvailableFreeSpace / 1024) / 1024) / 1024
                                TextBox4.Text = "Free Space " & FormatNumber(FreeGB, 2) & " GB"
                                TextBox4.BackColor = Color.Black
                            ElseIf drive.AvailableFreeSpace <= 41943040 Then '1MB 1048576 X 40 = 41943040
                                ' Low space hides Button1 even though it was made visible above,
                                ' and shows a warning. At 30 MiB (31457280 bytes) this branch is
                                ' taken, while 100 MiB shows "Free Space 100.00 MB".
                                TextBox4.BackColor = Color.Red
                                TextBox4.Text = ">>LOW SPACE<<"
                                Button1.Visible = False
                                MessageBox.Show("SD card must have atleast 40MB of free space" & vbCrLf & "Please free up space and try again")
                            ElseIf drive.AvailableFreeSpace <= 1073741823 Then
                                FreeMB = (drive.AvailableFreeSpace / 1024) / 1024
                                TextBox4.Text = "Free Space " & FormatNumber(FreeMB, 2) & " MB"
                                TextBox4.BackColor = Color.Black
                            End If
                        End If
                    Next
                ' The controls are reset on any completed removal, without checking which device
                ' left. ListBox1 keeps its old entries until the next arrival.
                Case WM_DEVICECHANGE_WPPARAMS.DBT_DEVICEREMOVECOMPLETE
                    TextBox1.Text = "Plug in USB, Restart Camera"
                    TextBox1.BackColor = Color.Crimson
                    TextBox1.ForeColor = Color.Gold
                    TabControl1.Visible = False
                    Button1.Visible = False
                    Button2.Visible = False
                    RadioButton46.Visible = False
                    RadioButton47.Visible = False
                    RadioButton48.Visible = False
                    ' The swapped image marks the disconnected state, in contrast to the image set
                    ' on arrival.
                    PictureBox1.Image = My.Resources.Norredex01
            End Select
        End If
        ' Calling the base handler keeps normal window-message processing intact; without it the
        ' form would stop painting and responding.
        MyBase.WndProc(m)
    End Sub

End Class
