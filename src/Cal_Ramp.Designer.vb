<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cal_Ramp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cal_Ramp))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuOpenData = New System.Windows.Forms.MenuItem()
        Me.mnuSaveAnalysis = New System.Windows.Forms.MenuItem()
        Me.mnuReturn = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MnuRampConfig = New System.Windows.Forms.MenuItem()
        Me.mnuLoadConfig = New System.Windows.Forms.MenuItem()
        Me.mnuCreateConfig = New System.Windows.Forms.MenuItem()
        Me.mnuFieldSettingsRamp = New System.Windows.Forms.MenuItem()
        Me.mnuAnalyze = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L12 = New System.Windows.Forms.Label()
        Me.L13 = New System.Windows.Forms.Label()
        Me.L14 = New System.Windows.Forms.Label()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L16 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.L21 = New System.Windows.Forms.Label()
        Me.L31 = New System.Windows.Forms.Label()
        Me.L22 = New System.Windows.Forms.Label()
        Me.L32 = New System.Windows.Forms.Label()
        Me.L23 = New System.Windows.Forms.Label()
        Me.L24 = New System.Windows.Forms.Label()
        Me.L25 = New System.Windows.Forms.Label()
        Me.L26 = New System.Windows.Forms.Label()
        Me.L33 = New System.Windows.Forms.Label()
        Me.L34 = New System.Windows.Forms.Label()
        Me.L36 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.L17 = New System.Windows.Forms.Label()
        Me.L27 = New System.Windows.Forms.Label()
        Me.L37 = New System.Windows.Forms.Label()
        Me.L35 = New System.Windows.Forms.Label()
        Me.File_Name = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.L41 = New System.Windows.Forms.Label()
        Me.L42 = New System.Windows.Forms.Label()
        Me.L43 = New System.Windows.Forms.Label()
        Me.L44 = New System.Windows.Forms.Label()
        Me.L45 = New System.Windows.Forms.Label()
        Me.L46 = New System.Windows.Forms.Label()
        Me.L47 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.L51 = New System.Windows.Forms.Label()
        Me.L52 = New System.Windows.Forms.Label()
        Me.L53 = New System.Windows.Forms.Label()
        Me.L54 = New System.Windows.Forms.Label()
        Me.L56 = New System.Windows.Forms.Label()
        Me.L57 = New System.Windows.Forms.Label()
        Me.L55 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.mainMenu1.MenuItems.Add(Me.mnuAnalyze)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem8)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.mnuOpenData)
        Me.MenuItem1.MenuItems.Add(Me.mnuSaveAnalysis)
        Me.MenuItem1.MenuItems.Add(Me.mnuReturn)
        Me.MenuItem1.Text = "File"
        '
        'mnuOpenData
        '
        Me.mnuOpenData.Text = "Load Data"
        '
        'mnuSaveAnalysis
        '
        Me.mnuSaveAnalysis.Text = "Save Analysis"
        '
        'mnuReturn
        '
        Me.mnuReturn.Text = "Return"
        '
        'MenuItem2
        '
        Me.MenuItem2.MenuItems.Add(Me.MnuRampConfig)
        Me.MenuItem2.MenuItems.Add(Me.mnuFieldSettingsRamp)
        Me.MenuItem2.Text = "Settings"
        '
        'MnuRampConfig
        '
        Me.MnuRampConfig.MenuItems.Add(Me.mnuLoadConfig)
        Me.MnuRampConfig.MenuItems.Add(Me.mnuCreateConfig)
        Me.MnuRampConfig.Text = "Ramp Config"
        '
        'mnuLoadConfig
        '
        Me.mnuLoadConfig.Text = "Load Config File"
        '
        'mnuCreateConfig
        '
        Me.mnuCreateConfig.Text = "Create Config File"
        '
        'mnuFieldSettingsRamp
        '
        Me.mnuFieldSettingsRamp.Checked = True
        Me.mnuFieldSettingsRamp.Text = "Field Settings"
        '
        'mnuAnalyze
        '
        Me.mnuAnalyze.Text = "Analyze"
        '
        'MenuItem8
        '
        Me.MenuItem8.MenuItems.Add(Me.mnuAbout)
        Me.MenuItem8.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem8.Text = "Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Text = "About"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "How to Run Prgm"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(2, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.Text = "YP0 NDVI"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(0, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 22)
        Me.Label2.Text = "YPN NDVI"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 24)
        Me.Label3.Text = "RI"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(2, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 22)
        Me.Label4.Text = "YP0 Yld"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 24)
        Me.Label5.Text = "YPN Yld"
        '
        'L11
        '
        Me.L11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.L11.Location = New System.Drawing.Point(141, 62)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(46, 22)
        Me.L11.Text = "0"
        '
        'L12
        '
        Me.L12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.L12.Location = New System.Drawing.Point(141, 81)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(41, 22)
        Me.L12.Text = "0"
        '
        'L13
        '
        Me.L13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.L13.Location = New System.Drawing.Point(141, 103)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(41, 24)
        Me.L13.Text = "0"
        '
        'L14
        '
        Me.L14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.L14.Location = New System.Drawing.Point(140, 127)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(43, 20)
        Me.L14.Text = "0"
        '
        'L15
        '
        Me.L15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.L15.Location = New System.Drawing.Point(141, 152)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(44, 18)
        Me.L15.Text = "0"
        '
        'L16
        '
        Me.L16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L16.ForeColor = System.Drawing.SystemColors.Highlight
        Me.L16.Location = New System.Drawing.Point(140, 220)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(44, 19)
        Me.L16.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(140, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 20)
        Me.Label10.Text = "R-1"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(190, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 23)
        Me.Label7.Text = "R-2"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(84, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 23)
        Me.Label8.Text = "Avg."
        '
        'L21
        '
        Me.L21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L21.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L21.Location = New System.Drawing.Point(193, 62)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(54, 16)
        Me.L21.Text = "0"
        '
        'L31
        '
        Me.L31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L31.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L31.Location = New System.Drawing.Point(84, 64)
        Me.L31.Name = "L31"
        Me.L31.Size = New System.Drawing.Size(43, 18)
        Me.L31.Text = "0"
        '
        'L22
        '
        Me.L22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L22.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L22.Location = New System.Drawing.Point(192, 81)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(54, 22)
        Me.L22.Text = "0"
        '
        'L32
        '
        Me.L32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L32.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L32.Location = New System.Drawing.Point(84, 84)
        Me.L32.Name = "L32"
        Me.L32.Size = New System.Drawing.Size(43, 18)
        Me.L32.Text = "0"
        '
        'L23
        '
        Me.L23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L23.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L23.Location = New System.Drawing.Point(193, 103)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(36, 26)
        Me.L23.Text = "0"
        '
        'L24
        '
        Me.L24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L24.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L24.Location = New System.Drawing.Point(191, 127)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(40, 18)
        Me.L24.Text = "0"
        '
        'L25
        '
        Me.L25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L25.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L25.Location = New System.Drawing.Point(190, 152)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(41, 22)
        Me.L25.Text = "0"
        '
        'L26
        '
        Me.L26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L26.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L26.Location = New System.Drawing.Point(193, 220)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(41, 26)
        Me.L26.Text = "0"
        '
        'L33
        '
        Me.L33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L33.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L33.Location = New System.Drawing.Point(83, 106)
        Me.L33.Name = "L33"
        Me.L33.Size = New System.Drawing.Size(45, 23)
        Me.L33.Text = "0"
        '
        'L34
        '
        Me.L34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L34.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L34.Location = New System.Drawing.Point(82, 130)
        Me.L34.Name = "L34"
        Me.L34.Size = New System.Drawing.Size(39, 17)
        Me.L34.Text = "0"
        '
        'L36
        '
        Me.L36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L36.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L36.Location = New System.Drawing.Point(84, 220)
        Me.L36.Name = "L36"
        Me.L36.Size = New System.Drawing.Size(46, 23)
        Me.L36.Text = "0"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(3, 213)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 36)
        Me.Label9.Text = "Ramp " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N Rate"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(2, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 41)
        Me.Label11.Text = "SBNRC " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N Rate"
        '
        'L17
        '
        Me.L17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L17.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L17.Location = New System.Drawing.Point(140, 186)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(44, 16)
        Me.L17.Text = "0"
        '
        'L27
        '
        Me.L27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L27.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L27.Location = New System.Drawing.Point(192, 186)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(50, 28)
        Me.L27.Text = "0"
        '
        'L37
        '
        Me.L37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L37.Location = New System.Drawing.Point(82, 186)
        Me.L37.Name = "L37"
        Me.L37.Size = New System.Drawing.Size(41, 17)
        Me.L37.Text = "0"
        '
        'L35
        '
        Me.L35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L35.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.L35.Location = New System.Drawing.Point(84, 159)
        Me.L35.Name = "L35"
        Me.L35.Size = New System.Drawing.Size(40, 22)
        Me.L35.Text = "0"
        '
        'File_Name
        '
        Me.File_Name.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.File_Name.Location = New System.Drawing.Point(51, 0)
        Me.File_Name.Name = "File_Name"
        Me.File_Name.Size = New System.Drawing.Size(191, 38)
        Me.File_Name.Text = "Input File Name"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(236, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 20)
        Me.Label6.Text = "R-3"
        '
        'L41
        '
        Me.L41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L41.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L41.Location = New System.Drawing.Point(236, 62)
        Me.L41.Name = "L41"
        Me.L41.Size = New System.Drawing.Size(40, 19)
        Me.L41.Text = "0"
        '
        'L42
        '
        Me.L42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L42.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L42.Location = New System.Drawing.Point(236, 83)
        Me.L42.Name = "L42"
        Me.L42.Size = New System.Drawing.Size(41, 19)
        Me.L42.Text = "0"
        '
        'L43
        '
        Me.L43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L43.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L43.Location = New System.Drawing.Point(237, 106)
        Me.L43.Name = "L43"
        Me.L43.Size = New System.Drawing.Size(40, 18)
        Me.L43.Text = "0"
        '
        'L44
        '
        Me.L44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L44.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L44.Location = New System.Drawing.Point(235, 132)
        Me.L44.Name = "L44"
        Me.L44.Size = New System.Drawing.Size(42, 20)
        Me.L44.Text = "0"
        '
        'L45
        '
        Me.L45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L45.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L45.Location = New System.Drawing.Point(235, 159)
        Me.L45.Name = "L45"
        Me.L45.Size = New System.Drawing.Size(36, 17)
        Me.L45.Text = "0"
        '
        'L46
        '
        Me.L46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L46.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L46.Location = New System.Drawing.Point(235, 220)
        Me.L46.Name = "L46"
        Me.L46.Size = New System.Drawing.Size(35, 28)
        Me.L46.Text = "0"
        '
        'L47
        '
        Me.L47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L47.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L47.Location = New System.Drawing.Point(235, 186)
        Me.L47.Name = "L47"
        Me.L47.Size = New System.Drawing.Size(38, 19)
        Me.L47.Text = "0"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(277, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 21)
        Me.Label12.Text = "R-4"
        '
        'L51
        '
        Me.L51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L51.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L51.Location = New System.Drawing.Point(279, 59)
        Me.L51.Name = "L51"
        Me.L51.Size = New System.Drawing.Size(47, 19)
        Me.L51.Text = "0"
        '
        'L52
        '
        Me.L52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L52.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L52.Location = New System.Drawing.Point(279, 83)
        Me.L52.Name = "L52"
        Me.L52.Size = New System.Drawing.Size(47, 21)
        Me.L52.Text = "0"
        '
        'L53
        '
        Me.L53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L53.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L53.Location = New System.Drawing.Point(279, 106)
        Me.L53.Name = "L53"
        Me.L53.Size = New System.Drawing.Size(43, 17)
        Me.L53.Text = "0"
        '
        'L54
        '
        Me.L54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L54.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L54.Location = New System.Drawing.Point(279, 132)
        Me.L54.Name = "L54"
        Me.L54.Size = New System.Drawing.Size(43, 23)
        Me.L54.Text = "0"
        '
        'L56
        '
        Me.L56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L56.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L56.Location = New System.Drawing.Point(279, 220)
        Me.L56.Name = "L56"
        Me.L56.Size = New System.Drawing.Size(53, 18)
        Me.L56.Text = "0"
        '
        'L57
        '
        Me.L57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L57.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L57.Location = New System.Drawing.Point(279, 185)
        Me.L57.Name = "L57"
        Me.L57.Size = New System.Drawing.Size(56, 23)
        Me.L57.Text = "0"
        '
        'L55
        '
        Me.L55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.L55.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.L55.Location = New System.Drawing.Point(279, 159)
        Me.L55.Name = "L55"
        Me.L55.Size = New System.Drawing.Size(50, 20)
        Me.L55.Text = "0"
        '
        'Cal_Ramp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.L57)
        Me.Controls.Add(Me.L56)
        Me.Controls.Add(Me.L55)
        Me.Controls.Add(Me.L54)
        Me.Controls.Add(Me.L53)
        Me.Controls.Add(Me.L52)
        Me.Controls.Add(Me.L51)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.L47)
        Me.Controls.Add(Me.L46)
        Me.Controls.Add(Me.L45)
        Me.Controls.Add(Me.L44)
        Me.Controls.Add(Me.L43)
        Me.Controls.Add(Me.L42)
        Me.Controls.Add(Me.L41)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.File_Name)
        Me.Controls.Add(Me.L35)
        Me.Controls.Add(Me.L37)
        Me.Controls.Add(Me.L27)
        Me.Controls.Add(Me.L17)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.L36)
        Me.Controls.Add(Me.L34)
        Me.Controls.Add(Me.L33)
        Me.Controls.Add(Me.L26)
        Me.Controls.Add(Me.L25)
        Me.Controls.Add(Me.L24)
        Me.Controls.Add(Me.L23)
        Me.Controls.Add(Me.L32)
        Me.Controls.Add(Me.L22)
        Me.Controls.Add(Me.L31)
        Me.Controls.Add(Me.L21)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "Cal_Ramp"
        Me.Text = "FENVIVIK Ramp & SBNRC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents L12 As System.Windows.Forms.Label
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents L14 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpenData As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAnalysis As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReturn As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MnuRampConfig As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFieldSettingsRamp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents L15 As System.Windows.Forms.Label
    Friend WithEvents L16 As System.Windows.Forms.Label
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoadConfig As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCreateConfig As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents L21 As System.Windows.Forms.Label
    Friend WithEvents L31 As System.Windows.Forms.Label
    Friend WithEvents L22 As System.Windows.Forms.Label
    Friend WithEvents L32 As System.Windows.Forms.Label
    Friend WithEvents L23 As System.Windows.Forms.Label
    Friend WithEvents L24 As System.Windows.Forms.Label
    Friend WithEvents L25 As System.Windows.Forms.Label
    Friend WithEvents L26 As System.Windows.Forms.Label
    Friend WithEvents L33 As System.Windows.Forms.Label
    Friend WithEvents L34 As System.Windows.Forms.Label
    Friend WithEvents L36 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents L17 As System.Windows.Forms.Label
    Friend WithEvents L27 As System.Windows.Forms.Label
    Friend WithEvents L37 As System.Windows.Forms.Label
    Friend WithEvents mnuAnalyze As System.Windows.Forms.MenuItem
    Friend WithEvents L35 As System.Windows.Forms.Label
    Friend WithEvents File_Name As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents L41 As System.Windows.Forms.Label
    Friend WithEvents L42 As System.Windows.Forms.Label
    Friend WithEvents L43 As System.Windows.Forms.Label
    Friend WithEvents L44 As System.Windows.Forms.Label
    Friend WithEvents L45 As System.Windows.Forms.Label
    Friend WithEvents L46 As System.Windows.Forms.Label
    Friend WithEvents L47 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents L51 As System.Windows.Forms.Label
    Friend WithEvents L52 As System.Windows.Forms.Label
    Friend WithEvents L53 As System.Windows.Forms.Label
    Friend WithEvents L54 As System.Windows.Forms.Label
    Friend WithEvents L56 As System.Windows.Forms.Label
    Friend WithEvents L57 As System.Windows.Forms.Label
    Friend WithEvents L55 As System.Windows.Forms.Label

End Class
