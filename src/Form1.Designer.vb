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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtsound = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblsound = New System.Windows.Forms.Label()
        Me.btnsound = New System.Windows.Forms.Button()
        Me.chkevery = New System.Windows.Forms.CheckBox()
        Me.cboampm = New System.Windows.Forms.ComboBox()
        Me.cbomin = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboseconds = New System.Windows.Forms.ComboBox()
        Me.cbohour = New System.Windows.Forms.ComboBox()
        Me.chkalarm = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtlogontime = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chklogon = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnapply = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.opt24h = New System.Windows.Forms.RadioButton()
        Me.opt12h = New System.Windows.Forms.RadioButton()
        Me.chkseconds = New System.Windows.Forms.CheckBox()
        Me.cbotheme = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.trackbg = New System.Windows.Forms.TrackBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.trackclock = New System.Windows.Forms.TrackBar()
        Me.lblbgopacity = New System.Windows.Forms.Label()
        Me.lblclockopacity = New System.Windows.Forms.Label()
        Me.chkdisplayalarm = New System.Windows.Forms.CheckBox()
        Me.grptheme = New System.Windows.Forms.GroupBox()
        Me.cbolocation = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picfont = New System.Windows.Forms.PictureBox()
        Me.picfontbg = New System.Windows.Forms.PictureBox()
        Me.picbg = New System.Windows.Forms.PictureBox()
        Me.grpopacity = New System.Windows.Forms.GroupBox()
        Me.grplogon = New System.Windows.Forms.GroupBox()
        Me.grpclock = New System.Windows.Forms.GroupBox()
        Me.picalalarmstarts = New System.Windows.Forms.PictureBox()
        Me.chkalarmstart = New System.Windows.Forms.CheckBox()
        Me.lblchoose = New System.Windows.Forms.Label()
        Me.chksun = New System.Windows.Forms.CheckBox()
        Me.chkmon = New System.Windows.Forms.CheckBox()
        Me.chktues = New System.Windows.Forms.CheckBox()
        Me.chkwed = New System.Windows.Forms.CheckBox()
        Me.chkfri = New System.Windows.Forms.CheckBox()
        Me.chkthurs = New System.Windows.Forms.CheckBox()
        Me.chksat = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.getsound = New System.Windows.Forms.OpenFileDialog()
        Me.colorchoice = New System.Windows.Forms.ColorDialog()
        CType(Me.trackbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackclock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grptheme.SuspendLayout()
        CType(Me.picfont, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfontbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picbg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpopacity.SuspendLayout()
        Me.grplogon.SuspendLayout()
        Me.grpclock.SuspendLayout()
        CType(Me.picalalarmstarts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtsound
        '
        Me.txtsound.Enabled = False
        Me.txtsound.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsound.Location = New System.Drawing.Point(16, 258)
        Me.txtsound.Name = "txtsound"
        Me.txtsound.Size = New System.Drawing.Size(263, 22)
        Me.txtsound.TabIndex = 87
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(81, 476)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(568, 16)
        Me.Label9.TabIndex = 90
        Me.Label9.Text = "*Note: Transparency is not supported on the Logon Screen for Screensavers. Color" & _
            "s will be solid."
        '
        'lblsound
        '
        Me.lblsound.AutoSize = True
        Me.lblsound.Enabled = False
        Me.lblsound.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsound.Location = New System.Drawing.Point(102, 231)
        Me.lblsound.Name = "lblsound"
        Me.lblsound.Size = New System.Drawing.Size(144, 16)
        Me.lblsound.TabIndex = 89
        Me.lblsound.Text = "Sound to use for Alarm:"
        '
        'btnsound
        '
        Me.btnsound.Enabled = False
        Me.btnsound.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsound.Location = New System.Drawing.Point(285, 249)
        Me.btnsound.Name = "btnsound"
        Me.btnsound.Size = New System.Drawing.Size(71, 39)
        Me.btnsound.TabIndex = 88
        Me.btnsound.Text = "Browse"
        Me.btnsound.UseVisualStyleBackColor = True
        '
        'chkevery
        '
        Me.chkevery.AutoSize = True
        Me.chkevery.Enabled = False
        Me.chkevery.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkevery.Location = New System.Drawing.Point(16, 176)
        Me.chkevery.Name = "chkevery"
        Me.chkevery.Size = New System.Drawing.Size(86, 20)
        Me.chkevery.TabIndex = 79
        Me.chkevery.Text = "Every Day"
        Me.chkevery.UseVisualStyleBackColor = True
        '
        'cboampm
        '
        Me.cboampm.Enabled = False
        Me.cboampm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboampm.FormattingEnabled = True
        Me.cboampm.Items.AddRange(New Object() {"AM", "PM"})
        Me.cboampm.Location = New System.Drawing.Point(292, 136)
        Me.cboampm.Name = "cboampm"
        Me.cboampm.Size = New System.Drawing.Size(51, 24)
        Me.cboampm.TabIndex = 78
        Me.cboampm.Text = "AM"
        '
        'cbomin
        '
        Me.cbomin.Enabled = False
        Me.cbomin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbomin.FormattingEnabled = True
        Me.cbomin.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cbomin.Location = New System.Drawing.Point(216, 136)
        Me.cbomin.Name = "cbomin"
        Me.cbomin.Size = New System.Drawing.Size(32, 24)
        Me.cbomin.TabIndex = 75
        Me.cbomin.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(202, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 16)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = ":"
        '
        'cboseconds
        '
        Me.cboseconds.Enabled = False
        Me.cboseconds.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboseconds.FormattingEnabled = True
        Me.cboseconds.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboseconds.Location = New System.Drawing.Point(254, 136)
        Me.cboseconds.Name = "cboseconds"
        Me.cboseconds.Size = New System.Drawing.Size(32, 24)
        Me.cboseconds.TabIndex = 76
        Me.cboseconds.Text = "0"
        '
        'cbohour
        '
        Me.cbohour.Enabled = False
        Me.cbohour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbohour.FormattingEnabled = True
        Me.cbohour.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.cbohour.Location = New System.Drawing.Point(155, 136)
        Me.cbohour.Name = "cbohour"
        Me.cbohour.Size = New System.Drawing.Size(41, 24)
        Me.cbohour.TabIndex = 74
        Me.cbohour.Text = "05"
        '
        'chkalarm
        '
        Me.chkalarm.AutoSize = True
        Me.chkalarm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkalarm.Location = New System.Drawing.Point(16, 78)
        Me.chkalarm.Name = "chkalarm"
        Me.chkalarm.Size = New System.Drawing.Size(104, 20)
        Me.chkalarm.TabIndex = 73
        Me.chkalarm.Text = "Enable Alarm"
        Me.chkalarm.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(273, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 16)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = ":Seconds"
        '
        'txtlogontime
        '
        Me.txtlogontime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlogontime.Location = New System.Drawing.Point(225, 51)
        Me.txtlogontime.Name = "txtlogontime"
        Me.txtlogontime.Size = New System.Drawing.Size(42, 22)
        Me.txtlogontime.TabIndex = 71
        Me.txtlogontime.Text = "60"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 16)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Time To Wait Before Displaying:"
        '
        'chklogon
        '
        Me.chklogon.AutoSize = True
        Me.chklogon.Checked = True
        Me.chklogon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chklogon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chklogon.Location = New System.Drawing.Point(10, 25)
        Me.chklogon.Name = "chklogon"
        Me.chklogon.Size = New System.Drawing.Size(175, 20)
        Me.chklogon.TabIndex = 69
        Me.chklogon.Text = "Display On Logon Screen"
        Me.chklogon.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 16)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Time Format to display:"
        '
        'btnapply
        '
        Me.btnapply.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnapply.Location = New System.Drawing.Point(568, 416)
        Me.btnapply.Name = "btnapply"
        Me.btnapply.Size = New System.Drawing.Size(70, 46)
        Me.btnapply.TabIndex = 62
        Me.btnapply.Text = "Apply"
        Me.btnapply.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Location = New System.Drawing.Point(648, 416)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(70, 46)
        Me.btnclose.TabIndex = 61
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'opt24h
        '
        Me.opt24h.AutoSize = True
        Me.opt24h.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt24h.Location = New System.Drawing.Point(271, 24)
        Me.opt24h.Name = "opt24h"
        Me.opt24h.Size = New System.Drawing.Size(71, 20)
        Me.opt24h.TabIndex = 60
        Me.opt24h.Text = "24 Hour"
        Me.opt24h.UseVisualStyleBackColor = True
        '
        'opt12h
        '
        Me.opt12h.AutoSize = True
        Me.opt12h.Checked = True
        Me.opt12h.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt12h.Location = New System.Drawing.Point(190, 24)
        Me.opt12h.Name = "opt12h"
        Me.opt12h.Size = New System.Drawing.Size(75, 20)
        Me.opt12h.TabIndex = 59
        Me.opt12h.TabStop = True
        Me.opt12h.Text = "12 Hour "
        Me.opt12h.UseVisualStyleBackColor = True
        '
        'chkseconds
        '
        Me.chkseconds.AutoSize = True
        Me.chkseconds.Checked = True
        Me.chkseconds.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkseconds.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkseconds.Location = New System.Drawing.Point(16, 50)
        Me.chkseconds.Name = "chkseconds"
        Me.chkseconds.Size = New System.Drawing.Size(188, 20)
        Me.chkseconds.TabIndex = 58
        Me.chkseconds.Text = "Display Seconds on Screen"
        Me.chkseconds.UseVisualStyleBackColor = True
        '
        'cbotheme
        '
        Me.cbotheme.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbotheme.FormattingEnabled = True
        Me.cbotheme.Items.AddRange(New Object() {"White Text\Black BG", "Black Text\White BG", "White Text\MetroBlue Border\Black BG", "White Text\MetroBlue Border\White BG", "Black Text\MetroBlue Border\Black BG", "Black Text\MetroBlue Border\White BG", "White Text\Gray Border\Black BG", "White Text\Gray Border\White BG", "Black Text\Gray Border\Black BG", "Black Text\Gray Border\White BG"})
        Me.cbotheme.Location = New System.Drawing.Point(60, 21)
        Me.cbotheme.Name = "cbotheme"
        Me.cbotheme.Size = New System.Drawing.Size(257, 24)
        Me.cbotheme.TabIndex = 56
        Me.cbotheme.Text = "Black Text\MetroBlue Border\White BG"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "Font Color:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 16)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "Font Border BGColor:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(7, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 16)
        Me.Label12.TabIndex = 93
        Me.Label12.Text = "Background Color:"
        '
        'trackbg
        '
        Me.trackbg.Location = New System.Drawing.Point(10, 38)
        Me.trackbg.Maximum = 100
        Me.trackbg.Minimum = 10
        Me.trackbg.Name = "trackbg"
        Me.trackbg.Size = New System.Drawing.Size(272, 45)
        Me.trackbg.TabIndex = 97
        Me.trackbg.Value = 80
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(104, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 16)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = "Background Opacity:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(104, 85)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 16)
        Me.Label14.TabIndex = 100
        Me.Label14.Text = "Clock Area Opacity:"
        '
        'trackclock
        '
        Me.trackclock.Location = New System.Drawing.Point(10, 104)
        Me.trackclock.Maximum = 100
        Me.trackclock.Minimum = 10
        Me.trackclock.Name = "trackclock"
        Me.trackclock.Size = New System.Drawing.Size(272, 45)
        Me.trackclock.TabIndex = 99
        Me.trackclock.Value = 70
        '
        'lblbgopacity
        '
        Me.lblbgopacity.AutoSize = True
        Me.lblbgopacity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbgopacity.Location = New System.Drawing.Point(279, 42)
        Me.lblbgopacity.Name = "lblbgopacity"
        Me.lblbgopacity.Size = New System.Drawing.Size(38, 16)
        Me.lblbgopacity.TabIndex = 108
        Me.lblbgopacity.Text = "80 %"
        '
        'lblclockopacity
        '
        Me.lblclockopacity.AutoSize = True
        Me.lblclockopacity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblclockopacity.Location = New System.Drawing.Point(279, 104)
        Me.lblclockopacity.Name = "lblclockopacity"
        Me.lblclockopacity.Size = New System.Drawing.Size(38, 16)
        Me.lblclockopacity.TabIndex = 109
        Me.lblclockopacity.Text = "70 %"
        '
        'chkdisplayalarm
        '
        Me.chkdisplayalarm.AutoSize = True
        Me.chkdisplayalarm.Enabled = False
        Me.chkdisplayalarm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkdisplayalarm.Location = New System.Drawing.Point(155, 78)
        Me.chkdisplayalarm.Name = "chkdisplayalarm"
        Me.chkdisplayalarm.Size = New System.Drawing.Size(135, 20)
        Me.chkdisplayalarm.TabIndex = 111
        Me.chkdisplayalarm.Text = "Display Alarm Icon"
        Me.chkdisplayalarm.UseVisualStyleBackColor = True
        '
        'grptheme
        '
        Me.grptheme.Controls.Add(Me.cbolocation)
        Me.grptheme.Controls.Add(Me.Label15)
        Me.grptheme.Controls.Add(Me.Label4)
        Me.grptheme.Controls.Add(Me.Label1)
        Me.grptheme.Controls.Add(Me.cbotheme)
        Me.grptheme.Controls.Add(Me.picfont)
        Me.grptheme.Controls.Add(Me.Label10)
        Me.grptheme.Controls.Add(Me.Label11)
        Me.grptheme.Controls.Add(Me.Label12)
        Me.grptheme.Controls.Add(Me.picfontbg)
        Me.grptheme.Controls.Add(Me.picbg)
        Me.grptheme.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grptheme.Location = New System.Drawing.Point(12, 9)
        Me.grptheme.Name = "grptheme"
        Me.grptheme.Size = New System.Drawing.Size(330, 223)
        Me.grptheme.TabIndex = 117
        Me.grptheme.TabStop = False
        Me.grptheme.Text = "Themes"
        '
        'cbolocation
        '
        Me.cbolocation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbolocation.FormattingEnabled = True
        Me.cbolocation.Items.AddRange(New Object() {"Bottom Left", "Top Left", "Center", "Top Right", "Bottom Right"})
        Me.cbolocation.Location = New System.Drawing.Point(173, 175)
        Me.cbolocation.Name = "cbolocation"
        Me.cbolocation.Size = New System.Drawing.Size(144, 24)
        Me.cbolocation.TabIndex = 121
        Me.cbolocation.Text = "Bottom Left"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(148, 16)
        Me.Label15.TabIndex = 122
        Me.Label15.Text = "Clock Window Location:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(321, 14)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Choose Theme or select the Colors to bring up the Color Dialog"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 16)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Saved:"
        '
        'picfont
        '
        Me.picfont.BackColor = System.Drawing.Color.Black
        Me.picfont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picfont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picfont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picfont.Location = New System.Drawing.Point(144, 54)
        Me.picfont.Name = "picfont"
        Me.picfont.Size = New System.Drawing.Size(173, 22)
        Me.picfont.TabIndex = 94
        Me.picfont.TabStop = False
        '
        'picfontbg
        '
        Me.picfontbg.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.picfontbg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picfontbg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picfontbg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picfontbg.Location = New System.Drawing.Point(144, 82)
        Me.picfontbg.Name = "picfontbg"
        Me.picfontbg.Size = New System.Drawing.Size(173, 22)
        Me.picfontbg.TabIndex = 95
        Me.picfontbg.TabStop = False
        '
        'picbg
        '
        Me.picbg.BackColor = System.Drawing.Color.White
        Me.picbg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picbg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picbg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picbg.Location = New System.Drawing.Point(144, 110)
        Me.picbg.Name = "picbg"
        Me.picbg.Size = New System.Drawing.Size(173, 22)
        Me.picbg.TabIndex = 96
        Me.picbg.TabStop = False
        '
        'grpopacity
        '
        Me.grpopacity.Controls.Add(Me.lblbgopacity)
        Me.grpopacity.Controls.Add(Me.Label13)
        Me.grpopacity.Controls.Add(Me.Label14)
        Me.grpopacity.Controls.Add(Me.trackclock)
        Me.grpopacity.Controls.Add(Me.trackbg)
        Me.grpopacity.Controls.Add(Me.lblclockopacity)
        Me.grpopacity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpopacity.Location = New System.Drawing.Point(12, 245)
        Me.grpopacity.Name = "grpopacity"
        Me.grpopacity.Size = New System.Drawing.Size(330, 161)
        Me.grpopacity.TabIndex = 118
        Me.grpopacity.TabStop = False
        Me.grpopacity.Text = "Transparency\Opacity"
        '
        'grplogon
        '
        Me.grplogon.Controls.Add(Me.chklogon)
        Me.grplogon.Controls.Add(Me.Label6)
        Me.grplogon.Controls.Add(Me.Label5)
        Me.grplogon.Controls.Add(Me.txtlogontime)
        Me.grplogon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grplogon.Location = New System.Drawing.Point(359, 9)
        Me.grplogon.Name = "grplogon"
        Me.grplogon.Size = New System.Drawing.Size(362, 91)
        Me.grplogon.TabIndex = 120
        Me.grplogon.TabStop = False
        Me.grplogon.Text = "Logon Screen"
        '
        'grpclock
        '
        Me.grpclock.Controls.Add(Me.picalalarmstarts)
        Me.grpclock.Controls.Add(Me.chkalarmstart)
        Me.grpclock.Controls.Add(Me.lblchoose)
        Me.grpclock.Controls.Add(Me.chkalarm)
        Me.grpclock.Controls.Add(Me.cbohour)
        Me.grpclock.Controls.Add(Me.cboseconds)
        Me.grpclock.Controls.Add(Me.chkseconds)
        Me.grpclock.Controls.Add(Me.Label7)
        Me.grpclock.Controls.Add(Me.opt24h)
        Me.grpclock.Controls.Add(Me.chkdisplayalarm)
        Me.grpclock.Controls.Add(Me.opt12h)
        Me.grpclock.Controls.Add(Me.cbomin)
        Me.grpclock.Controls.Add(Me.cboampm)
        Me.grpclock.Controls.Add(Me.Label2)
        Me.grpclock.Controls.Add(Me.txtsound)
        Me.grpclock.Controls.Add(Me.btnsound)
        Me.grpclock.Controls.Add(Me.chkevery)
        Me.grpclock.Controls.Add(Me.chksun)
        Me.grpclock.Controls.Add(Me.lblsound)
        Me.grpclock.Controls.Add(Me.chkmon)
        Me.grpclock.Controls.Add(Me.chktues)
        Me.grpclock.Controls.Add(Me.chkwed)
        Me.grpclock.Controls.Add(Me.chkfri)
        Me.grpclock.Controls.Add(Me.chkthurs)
        Me.grpclock.Controls.Add(Me.chksat)
        Me.grpclock.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpclock.Location = New System.Drawing.Point(359, 106)
        Me.grpclock.Name = "grpclock"
        Me.grpclock.Size = New System.Drawing.Size(362, 300)
        Me.grpclock.TabIndex = 121
        Me.grpclock.TabStop = False
        Me.grpclock.Text = "Clock\Alarm"
        '
        'picalalarmstarts
        '
        Me.picalalarmstarts.BackColor = System.Drawing.Color.Yellow
        Me.picalalarmstarts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picalalarmstarts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picalalarmstarts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picalalarmstarts.Enabled = False
        Me.picalalarmstarts.Location = New System.Drawing.Point(285, 96)
        Me.picalalarmstarts.Name = "picalalarmstarts"
        Me.picalalarmstarts.Size = New System.Drawing.Size(57, 32)
        Me.picalalarmstarts.TabIndex = 114
        Me.picalalarmstarts.TabStop = False
        '
        'chkalarmstart
        '
        Me.chkalarmstart.AutoSize = True
        Me.chkalarmstart.Enabled = False
        Me.chkalarmstart.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkalarmstart.Location = New System.Drawing.Point(16, 106)
        Me.chkalarmstart.Name = "chkalarmstart"
        Me.chkalarmstart.Size = New System.Drawing.Size(263, 20)
        Me.chkalarmstart.TabIndex = 113
        Me.chkalarmstart.Text = "Change Font Color When in Alarm Starts"
        Me.chkalarmstart.UseVisualStyleBackColor = True
        '
        'lblchoose
        '
        Me.lblchoose.AutoSize = True
        Me.lblchoose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchoose.Location = New System.Drawing.Point(15, 139)
        Me.lblchoose.Name = "lblchoose"
        Me.lblchoose.Size = New System.Drawing.Size(125, 16)
        Me.lblchoose.TabIndex = 112
        Me.lblchoose.Text = "Choose Alarm Time:"
        '
        'chksun
        '
        Me.chksun.AutoSize = True
        Me.chksun.Enabled = False
        Me.chksun.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksun.Location = New System.Drawing.Point(16, 202)
        Me.chksun.Name = "chksun"
        Me.chksun.Size = New System.Drawing.Size(71, 20)
        Me.chksun.TabIndex = 80
        Me.chksun.Text = "Sunday"
        Me.chksun.UseVisualStyleBackColor = True
        '
        'chkmon
        '
        Me.chkmon.AutoSize = True
        Me.chkmon.Enabled = False
        Me.chkmon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmon.Location = New System.Drawing.Point(105, 176)
        Me.chkmon.Name = "chkmon"
        Me.chkmon.Size = New System.Drawing.Size(73, 20)
        Me.chkmon.TabIndex = 81
        Me.chkmon.Text = "Monday"
        Me.chkmon.UseVisualStyleBackColor = True
        '
        'chktues
        '
        Me.chktues.AutoSize = True
        Me.chktues.Enabled = False
        Me.chktues.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chktues.Location = New System.Drawing.Point(105, 202)
        Me.chktues.Name = "chktues"
        Me.chktues.Size = New System.Drawing.Size(76, 20)
        Me.chktues.TabIndex = 82
        Me.chktues.Text = "Tuesday"
        Me.chktues.UseVisualStyleBackColor = True
        '
        'chkwed
        '
        Me.chkwed.AutoSize = True
        Me.chkwed.Enabled = False
        Me.chkwed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwed.Location = New System.Drawing.Point(183, 176)
        Me.chkwed.Name = "chkwed"
        Me.chkwed.Size = New System.Drawing.Size(96, 20)
        Me.chkwed.TabIndex = 83
        Me.chkwed.Text = "Wednesday"
        Me.chkwed.UseVisualStyleBackColor = True
        '
        'chkfri
        '
        Me.chkfri.AutoSize = True
        Me.chkfri.Enabled = False
        Me.chkfri.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkfri.Location = New System.Drawing.Point(280, 176)
        Me.chkfri.Name = "chkfri"
        Me.chkfri.Size = New System.Drawing.Size(63, 20)
        Me.chkfri.TabIndex = 85
        Me.chkfri.Text = "Friday"
        Me.chkfri.UseVisualStyleBackColor = True
        '
        'chkthurs
        '
        Me.chkthurs.AutoSize = True
        Me.chkthurs.Enabled = False
        Me.chkthurs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkthurs.Location = New System.Drawing.Point(183, 202)
        Me.chkthurs.Name = "chkthurs"
        Me.chkthurs.Size = New System.Drawing.Size(80, 20)
        Me.chkthurs.TabIndex = 84
        Me.chkthurs.Text = "Thursday"
        Me.chkthurs.UseVisualStyleBackColor = True
        '
        'chksat
        '
        Me.chksat.AutoSize = True
        Me.chksat.Enabled = False
        Me.chksat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksat.Location = New System.Drawing.Point(280, 202)
        Me.chksat.Name = "chksat"
        Me.chksat.Size = New System.Drawing.Size(79, 20)
        Me.chksat.TabIndex = 86
        Me.chksat.Text = "Saturday"
        Me.chksat.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Donate
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(494, 416)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(61, 46)
        Me.PictureBox2.TabIndex = 64
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(284, 420)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 42)
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 44.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(2, 406)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(288, 69)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "W8Clock v2"
        '
        'getsound
        '
        Me.getsound.Filter = "Media Files|*.wma;*.mid;*.wav;*.mp3|Mp3 Music|*.mp3|Wav Sounds|*.wav|WMA Music|*.w" & _
            "ma|Midi Files|*.mid"
        Me.getsound.Title = "Select sound to be used."
        '
        'colorchoice
        '
        Me.colorchoice.AnyColor = True
        Me.colorchoice.FullOpen = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(732, 501)
        Me.Controls.Add(Me.grpopacity)
        Me.Controls.Add(Me.grpclock)
        Me.Controls.Add(Me.grplogon)
        Me.Controls.Add(Me.grptheme)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnapply)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.Label18)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Windows 8 Clock Screensaver v2"
        CType(Me.trackbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackclock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grptheme.ResumeLayout(False)
        Me.grptheme.PerformLayout()
        CType(Me.picfont, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfontbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picbg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpopacity.ResumeLayout(False)
        Me.grpopacity.PerformLayout()
        Me.grplogon.ResumeLayout(False)
        Me.grplogon.PerformLayout()
        Me.grpclock.ResumeLayout(False)
        Me.grpclock.PerformLayout()
        CType(Me.picalalarmstarts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtsound As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblsound As System.Windows.Forms.Label
    Friend WithEvents btnsound As System.Windows.Forms.Button
    Friend WithEvents chkevery As System.Windows.Forms.CheckBox
    Friend WithEvents cboampm As System.Windows.Forms.ComboBox
    Friend WithEvents cbomin As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboseconds As System.Windows.Forms.ComboBox
    Friend WithEvents cbohour As System.Windows.Forms.ComboBox
    Friend WithEvents chkalarm As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtlogontime As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chklogon As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnapply As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents opt24h As System.Windows.Forms.RadioButton
    Friend WithEvents opt12h As System.Windows.Forms.RadioButton
    Friend WithEvents chkseconds As System.Windows.Forms.CheckBox
    Friend WithEvents cbotheme As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents picfont As System.Windows.Forms.PictureBox
    Friend WithEvents picfontbg As System.Windows.Forms.PictureBox
    Friend WithEvents picbg As System.Windows.Forms.PictureBox
    Friend WithEvents trackbg As System.Windows.Forms.TrackBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents trackclock As System.Windows.Forms.TrackBar
    Friend WithEvents lblbgopacity As System.Windows.Forms.Label
    Friend WithEvents lblclockopacity As System.Windows.Forms.Label
    Friend WithEvents chkdisplayalarm As System.Windows.Forms.CheckBox
    Friend WithEvents grptheme As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpopacity As System.Windows.Forms.GroupBox
    Friend WithEvents grplogon As System.Windows.Forms.GroupBox
    Friend WithEvents grpclock As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cbolocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblchoose As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents getsound As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chksun As System.Windows.Forms.CheckBox
    Friend WithEvents chkmon As System.Windows.Forms.CheckBox
    Friend WithEvents chktues As System.Windows.Forms.CheckBox
    Friend WithEvents chkwed As System.Windows.Forms.CheckBox
    Friend WithEvents chkfri As System.Windows.Forms.CheckBox
    Friend WithEvents chkthurs As System.Windows.Forms.CheckBox
    Friend WithEvents chksat As System.Windows.Forms.CheckBox
    Friend WithEvents colorchoice As System.Windows.Forms.ColorDialog
    Friend WithEvents picalalarmstarts As System.Windows.Forms.PictureBox
    Friend WithEvents chkalarmstart As System.Windows.Forms.CheckBox

End Class
