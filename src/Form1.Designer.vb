<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Garreto.My.Resources.Resources.Norredex01
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Size = New System.Drawing.Size(387, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Crimson
        Me.TextBox1.ForeColor = System.Drawing.Color.Gold
        Me.TextBox1.Location = New System.Drawing.Point(412, 12)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(408, 22)
        Me.TextBox1.Text = "Plug in USB, Restart Camera"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.ForeColor = System.Drawing.Color.Turquoise
        Me.TextBox2.Location = New System.Drawing.Point(412, 40)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(200, 22)
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Black
        Me.TextBox4.ForeColor = System.Drawing.Color.Turquoise
        Me.TextBox4.Location = New System.Drawing.Point(620, 40)
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(200, 22)
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(412, 72)
        Me.RadioButton46.Text = "Norredex C1"
        Me.RadioButton46.Visible = False
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(530, 72)
        Me.RadioButton47.Text = "Norredex C2"
        Me.RadioButton47.Visible = False
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(648, 72)
        Me.RadioButton48.Text = "Norredex C3"
        Me.RadioButton48.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 108)
        Me.Button1.Size = New System.Drawing.Size(200, 30)
        Me.Button1.Text = "Write Settings to Camera"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(220, 108)
        Me.Button2.Size = New System.Drawing.Size(150, 30)
        Me.Button2.Text = "Default Settings"
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(378, 108)
        Me.Button3.Size = New System.Drawing.Size(100, 30)
        Me.Button3.Text = "Help"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 150)
        Me.TabControl1.Size = New System.Drawing.Size(808, 350)
        Me.TabControl1.Visible = False
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Size = New System.Drawing.Size(150, 70)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Text = "Power On Record"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton1.Text = "Off"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton2.Text = "On"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(162, 6)
        Me.Panel2.Size = New System.Drawing.Size(150, 70)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Controls.Add(Me.RadioButton4)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Text = "Video Sound"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton3.Text = "Off"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton4.Text = "On"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(318, 6)
        Me.Panel3.Size = New System.Drawing.Size(150, 70)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.RadioButton5)
        Me.Panel3.Controls.Add(Me.RadioButton6)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Text = "Recording Indicator"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton5.Text = "Off"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton6.Text = "On"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(474, 6)
        Me.Panel4.Size = New System.Drawing.Size(150, 70)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.RadioButton7)
        Me.Panel4.Controls.Add(Me.RadioButton8)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 4)
        Me.Label4.Text = "Date Stamp"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton7.Text = "Off"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton8.Text = "On"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(630, 6)
        Me.Panel5.Size = New System.Drawing.Size(150, 136)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.RadioButton9)
        Me.Panel5.Controls.Add(Me.RadioButton10)
        Me.Panel5.Controls.Add(Me.RadioButton11)
        Me.Panel5.Controls.Add(Me.RadioButton12)
        Me.Panel5.Controls.Add(Me.RadioButton13)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Text = "Video Clip Length"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton9.Text = "1 min"
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton10.Text = "3 min"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton11.Text = "5 min"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(8, 90)
        Me.RadioButton12.Text = "10 min"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(8, 112)
        Me.RadioButton13.Text = "30 min"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(6, 148)
        Me.Panel6.Size = New System.Drawing.Size(150, 70)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.RadioButton14)
        Me.Panel6.Controls.Add(Me.RadioButton15)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 4)
        Me.Label6.Text = "TV Mode"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton14.Text = "PAL"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton15.Text = "NTSC"
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(162, 148)
        Me.Panel7.Size = New System.Drawing.Size(150, 70)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.RadioButton16)
        Me.Panel7.Controls.Add(Me.RadioButton17)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 4)
        Me.Label7.Text = "Frequency"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton16.Text = "50 Hz"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton17.Text = "60 Hz"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(318, 148)
        Me.Panel8.Size = New System.Drawing.Size(150, 70)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.RadioButton18)
        Me.Panel8.Controls.Add(Me.RadioButton19)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 4)
        Me.Label8.Text = "Motion Detection"
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton18.Text = "Off"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton19.Text = "On"
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(474, 148)
        Me.Panel9.Size = New System.Drawing.Size(150, 70)
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Controls.Add(Me.RadioButton20)
        Me.Panel9.Controls.Add(Me.RadioButton21)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 4)
        Me.Label9.Text = "Movie Size"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton20.Text = "1080p"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton21.Text = "720p 60fps"
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(630, 148)
        Me.Panel10.Size = New System.Drawing.Size(150, 136)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.RadioButton22)
        Me.Panel10.Controls.Add(Me.RadioButton23)
        Me.Panel10.Controls.Add(Me.RadioButton24)
        Me.Panel10.Controls.Add(Me.RadioButton25)
        Me.Panel10.Controls.Add(Me.RadioButton26)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 4)
        Me.Label10.Text = "Time Lapse"
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton22.Text = "Off"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton23.Text = "5 s"
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton24.Text = "15 s"
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(8, 90)
        Me.RadioButton25.Text = "30 s"
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(8, 112)
        Me.RadioButton26.Text = "60 s"
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(6, 6)
        Me.Panel11.Size = New System.Drawing.Size(150, 92)
        Me.Panel11.Controls.Add(Me.Label11)
        Me.Panel11.Controls.Add(Me.RadioButton27)
        Me.Panel11.Controls.Add(Me.RadioButton28)
        Me.Panel11.Controls.Add(Me.RadioButton29)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(4, 4)
        Me.Label11.Text = "Photo Size"
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton27.Text = "1m"
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton28.Text = "2m"
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton29.Text = "3m"
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(162, 6)
        Me.Panel12.Size = New System.Drawing.Size(150, 114)
        Me.Panel12.Controls.Add(Me.Label12)
        Me.Panel12.Controls.Add(Me.RadioButton30)
        Me.Panel12.Controls.Add(Me.RadioButton31)
        Me.Panel12.Controls.Add(Me.RadioButton32)
        Me.Panel12.Controls.Add(Me.RadioButton33)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 4)
        Me.Label12.Text = "Auto Power Off"
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton30.Text = "None"
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton31.Text = "30 s"
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton32.Text = "60 s"
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(8, 90)
        Me.RadioButton33.Text = "180 s"
        '
        'Panel13
        '
        Me.Panel13.Location = New System.Drawing.Point(318, 6)
        Me.Panel13.Size = New System.Drawing.Size(150, 136)
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Controls.Add(Me.RadioButton34)
        Me.Panel13.Controls.Add(Me.RadioButton35)
        Me.Panel13.Controls.Add(Me.RadioButton36)
        Me.Panel13.Controls.Add(Me.RadioButton37)
        Me.Panel13.Controls.Add(Me.RadioButton38)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 4)
        Me.Label13.Text = "Self Timer"
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton34.Text = "Off"
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton35.Text = "5 s"
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton36.Text = "10 s"
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(8, 90)
        Me.RadioButton37.Text = "30 s"
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(8, 112)
        Me.RadioButton38.Text = "60 s"
        '
        'Panel14
        '
        Me.Panel14.Location = New System.Drawing.Point(474, 6)
        Me.Panel14.Size = New System.Drawing.Size(150, 92)
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Controls.Add(Me.RadioButton39)
        Me.Panel14.Controls.Add(Me.RadioButton40)
        Me.Panel14.Controls.Add(Me.RadioButton41)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 4)
        Me.Label14.Text = "Continuous Shot"
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton39.Text = "1"
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton40.Text = "2"
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton41.Text = "3"
        '
        'Panel15
        '
        Me.Panel15.Location = New System.Drawing.Point(630, 6)
        Me.Panel15.Size = New System.Drawing.Size(150, 114)
        Me.Panel15.Controls.Add(Me.Label36)
        Me.Panel15.Controls.Add(Me.RadioButton42)
        Me.Panel15.Controls.Add(Me.RadioButton43)
        Me.Panel15.Controls.Add(Me.RadioButton44)
        Me.Panel15.Controls.Add(Me.RadioButton45)
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(4, 4)
        Me.Label36.Text = "G-Sensor"
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton42.Text = "Off"
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton43.Text = "Low"
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton44.Text = "Normal"
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(8, 90)
        Me.RadioButton45.Text = "High"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 294)
        Me.Label15.Text = "Add Date Stamp Logo Below"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(220, 290)
        Me.TextBox3.Size = New System.Drawing.Size(300, 22)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 152)
        Me.Label16.Text = "Saturation"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(6, 170)
        Me.TrackBar1.Maximum = 2
        Me.TrackBar1.Size = New System.Drawing.Size(200, 45)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 218)
        Me.Label17.Text = "Low"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(92, 218)
        Me.Label18.Text = "Normal"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(172, 218)
        Me.Label19.Text = "High"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(216, 152)
        Me.Label20.Text = "White Balance"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(216, 170)
        Me.TrackBar2.Maximum = 2
        Me.TrackBar2.Size = New System.Drawing.Size(200, 45)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(222, 218)
        Me.Label21.Text = "Night"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(302, 218)
        Me.Label22.Text = "Normal"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(382, 218)
        Me.Label23.Text = "Day"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(426, 152)
        Me.Label24.Text = "EV"
        '
        'TrackBar3
        '
        Me.TrackBar3.Location = New System.Drawing.Point(426, 170)
        Me.TrackBar3.Maximum = 10
        Me.TrackBar3.Size = New System.Drawing.Size(360, 45)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(432, 218)
        Me.Label25.Text = "-3"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(464, 218)
        Me.Label26.Text = "-2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(496, 218)
        Me.Label27.Text = "-1.5"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(528, 218)
        Me.Label28.Text = "-1"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(560, 218)
        Me.Label29.Text = "-0.5"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(592, 218)
        Me.Label30.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(624, 218)
        Me.Label31.Text = "0.5"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(656, 218)
        Me.Label32.Text = "1"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(688, 218)
        Me.Label33.Text = "1.5"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(720, 218)
        Me.Label34.Text = "2"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(752, 218)
        Me.Label35.Text = "3"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 6)
        Me.Label37.Text = "Files on the Camera"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(6, 26)
        Me.ListBox1.Size = New System.Drawing.Size(380, 280)
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(400, 6)
        Me.Label38.Text = "Last Configuration Written"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(400, 26)
        Me.RichTextBox1.Size = New System.Drawing.Size(386, 280)
        '
        'TabPage1
        '
        Me.TabPage1.Text = "Video"
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.Panel9)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        '
        'TabPage2
        '
        Me.TabPage2.Text = "Photo and Image"
        Me.TabPage2.Controls.Add(Me.Panel11)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Panel13)
        Me.TabPage2.Controls.Add(Me.Panel14)
        Me.TabPage2.Controls.Add(Me.Panel15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TrackBar1)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.TrackBar2)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.TrackBar3)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        '
        'TabPage3
        '
        Me.TabPage3.Text = "Files"
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.ListBox1)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.RichTextBox1)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(832, 512)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.RadioButton46)
        Me.Controls.Add(Me.RadioButton47)
        Me.Controls.Add(Me.RadioButton48)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TabControl1)
        Me.Text = "Norredex Configuration"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents RadioButton48 As RadioButton
    Friend WithEvents RadioButton47 As RadioButton
    Friend WithEvents RadioButton46 As RadioButton
    Friend WithEvents Button3 As Button
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label36 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents RadioButton26 As RadioButton
    Friend WithEvents RadioButton25 As RadioButton
    Friend WithEvents RadioButton24 As RadioButton
    Friend WithEvents RadioButton23 As RadioButton
    Friend WithEvents RadioButton22 As RadioButton
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents Label15 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents RadioButton9 As RadioButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents RadioButton38 As RadioButton
    Friend WithEvents RadioButton37 As RadioButton
    Friend WithEvents RadioButton36 As RadioButton
    Friend WithEvents RadioButton35 As RadioButton
    Friend WithEvents RadioButton34 As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents RadioButton41 As RadioButton
    Friend WithEvents RadioButton40 As RadioButton
    Friend WithEvents RadioButton39 As RadioButton
    Friend WithEvents Panel6 As Panel
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents Panel4 As Panel
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents Panel8 As Panel
    Friend WithEvents RadioButton19 As RadioButton
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents Panel9 As Panel
    Friend WithEvents RadioButton21 As RadioButton
    Friend WithEvents RadioButton20 As RadioButton
    Friend WithEvents Panel15 As Panel
    Friend WithEvents RadioButton45 As RadioButton
    Friend WithEvents RadioButton44 As RadioButton
    Friend WithEvents RadioButton43 As RadioButton
    Friend WithEvents RadioButton42 As RadioButton
    Friend WithEvents Panel7 As Panel
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents RadioButton16 As RadioButton
End Class
