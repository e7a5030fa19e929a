<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.mnuScreens = New System.Windows.Forms.MenuItem()
        Me.mnuCalRamp = New System.Windows.Forms.MenuItem()
        Me.mnuFldName = New System.Windows.Forms.MenuItem()
        Me.mnuNRich = New System.Windows.Forms.MenuItem()
        Me.mnuUnits = New System.Windows.Forms.MenuItem()
        Me.mnuEnglish = New System.Windows.Forms.MenuItem()
        Me.mnuMetric = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuScreens)
        Me.mainMenu1.MenuItems.Add(Me.mnuUnits)
        Me.mainMenu1.MenuItems.Add(Me.mnuExit)
        '
        'mnuScreens
        '
        Me.mnuScreens.MenuItems.Add(Me.mnuCalRamp)
        Me.mnuScreens.MenuItems.Add(Me.mnuFldName)
        Me.mnuScreens.MenuItems.Add(Me.mnuNRich)
        Me.mnuScreens.Text = "Screens"
        '
        'mnuCalRamp
        '
        Me.mnuCalRamp.Text = "Ramp && SBNRC"
        '
        'mnuFldName
        '
        Me.mnuFldName.Text = "RAMP Analyzer"
        '
        'mnuNRich
        '
        Me.mnuNRich.Text = "NRich Strip"
        '
        'mnuUnits
        '
        Me.mnuUnits.MenuItems.Add(Me.mnuEnglish)
        Me.mnuUnits.MenuItems.Add(Me.mnuMetric)
        Me.mnuUnits.Text = "Units"
        '
        'mnuEnglish
        '
        Me.mnuEnglish.Checked = True
        Me.mnuEnglish.Text = "English"
        '
        'mnuMetric
        '
        Me.mnuMetric.Text = "Metric"
        '
        'mnuExit
        '
        Me.mnuExit.Text = "Exit"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 120)
        Me.Label1.Text = "Nitrogen rates from NDVI ramp and N-rich strip readings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Choose a screen and the units from the menu."
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "MainForm"
        Me.Text = "Ramp Mobile Analysis"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuScreens As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCalRamp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFldName As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNRich As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnits As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEnglish As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMetric As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
