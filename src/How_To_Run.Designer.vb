<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class How_To_Run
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
        Me.mnuReturn = New System.Windows.Forms.MenuItem()
        Me.txtHelp = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuReturn)
        '
        'mnuReturn
        '
        Me.mnuReturn.Text = "Return"
        '
        'txtHelp
        '
        Me.txtHelp.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtHelp.Location = New System.Drawing.Point(0, 0)
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(240, 268)
        Me.txtHelp.TabIndex = 0
        Me.txtHelp.Text = "Ramp & SBNRC: Analyze asks for these in this order:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Settings > Field Settings: pick the crop algorithm, fill in max yield, days, prices and NUEs, then Enter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Settings > Ramp Config > Load Config File (Create Config File writes one)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. File > Load Data: the ramp sensor data file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Then Analyze, and File > Save Analysis to write the results." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "RAMP Analyzer: enter both NUEs, load the sensor data and the ramp config, then Analyze gives the N rate of each ramp and their average." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "NRich Strip: set Field Settings, enter the NDVI of the farmer practice and of the N-rich strip, then Calculate gives the yield potentials, the N rate and the returns."
        '
        'How_To_Run
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtHelp)
        Me.Menu = Me.mainMenu1
        Me.Name = "How_To_Run"
        Me.Text = "How to Run"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuReturn As System.Windows.Forms.MenuItem
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
End Class
