<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FldName
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCalculate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNUE As System.Windows.Forms.TextBox
    Friend WithEvents txtNUE_PP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LR1 As System.Windows.Forms.Label
    Friend WithEvents LNR1 As System.Windows.Forms.Label
    Friend WithEvents LR2 As System.Windows.Forms.Label
    Friend WithEvents LNR2 As System.Windows.Forms.Label
    Friend WithEvents LR3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Lavg As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LNR3 As System.Windows.Forms.Label
    Friend WithEvents mnuLoadFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReturn As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoadConfig As System.Windows.Forms.MenuItem
    Friend WithEvents LNR4 As System.Windows.Forms.Label
    Friend WithEvents LR4 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FldName))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuLoadFile = New System.Windows.Forms.MenuItem
        Me.mnuLoadConfig = New System.Windows.Forms.MenuItem
        Me.mnuReturn = New System.Windows.Forms.MenuItem
        Me.mnuCalculate = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNUE = New System.Windows.Forms.TextBox
        Me.txtNUE_PP = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LR1 = New System.Windows.Forms.Label
        Me.LNR1 = New System.Windows.Forms.Label
        Me.LR2 = New System.Windows.Forms.Label
        Me.LNR2 = New System.Windows.Forms.Label
        Me.LR3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lavg = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LNR3 = New System.Windows.Forms.Label
        Me.LR4 = New System.Windows.Forms.Label
        Me.LNR4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuFile)
        Me.mainMenu1.MenuItems.Add(Me.mnuCalculate)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem3)
        '
        'mnuFile
        '
        Me.mnuFile.MenuItems.Add(Me.mnuLoadFile)
        Me.mnuFile.MenuItems.Add(Me.mnuLoadConfig)
        Me.mnuFile.MenuItems.Add(Me.mnuReturn)
        Me.mnuFile.Text = "File"
        '
        'mnuLoadFile
        '
        Me.mnuLoadFile.Text = "Load Sensor Data"
        '
        'mnuLoadConfig
        '
        Me.mnuLoadConfig.Text = "Load Ramp Config"
        '
        'mnuReturn
        '
        Me.mnuReturn.Text = "Return"
        '
        'mnuCalculate
        '
        Me.mnuCalculate.Text = "Analyze"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Help"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 37)
        Me.Label1.Text = "TopDress NUE, %"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(120, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 28)
        Me.Label2.Text = "PrePlant NUE, %"
        '
        'txtNUE
        '
        Me.txtNUE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNUE.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtNUE.Location = New System.Drawing.Point(12, 71)
        Me.txtNUE.Name = "txtNUE"
        Me.txtNUE.Size = New System.Drawing.Size(62, 25)
        Me.txtNUE.TabIndex = 4
        '
        'txtNUE_PP
        '
        Me.txtNUE_PP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNUE_PP.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtNUE_PP.Location = New System.Drawing.Point(150, 71)
        Me.txtNUE_PP.Name = "txtNUE_PP"
        Me.txtNUE_PP.Size = New System.Drawing.Size(61, 25)
        Me.txtNUE_PP.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.Label3.Location = New System.Drawing.Point(51, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 47)
        Me.Label3.Text = "Calculate N Topdress rate with NTech GreenSeeker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NDVI ramp data"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Location = New System.Drawing.Point(3, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 23)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Location = New System.Drawing.Point(7, -3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 23)
        Me.Label5.Text = "Ramp"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(145, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 23)
        Me.Label6.Text = "N Rate"
        '
        'LR1
        '
        Me.LR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LR1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LR1.Location = New System.Drawing.Point(9, 13)
        Me.LR1.Name = "LR1"
        Me.LR1.Size = New System.Drawing.Size(61, 22)
        '
        'LNR1
        '
        Me.LNR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LNR1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LNR1.Location = New System.Drawing.Point(145, 13)
        Me.LNR1.Name = "LNR1"
        Me.LNR1.Size = New System.Drawing.Size(54, 22)
        '
        'LR2
        '
        Me.LR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LR2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LR2.Location = New System.Drawing.Point(9, 33)
        Me.LR2.Name = "LR2"
        Me.LR2.Size = New System.Drawing.Size(57, 22)
        '
        'LNR2
        '
        Me.LNR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LNR2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LNR2.Location = New System.Drawing.Point(145, 33)
        Me.LNR2.Name = "LNR2"
        Me.LNR2.Size = New System.Drawing.Size(60, 19)
        '
        'LR3
        '
        Me.LR3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LR3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LR3.Location = New System.Drawing.Point(9, 58)
        Me.LR3.Name = "LR3"
        Me.LR3.Size = New System.Drawing.Size(59, 24)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LNR4)
        Me.Panel1.Controls.Add(Me.LR4)
        Me.Panel1.Controls.Add(Me.LNR3)
        Me.Panel1.Controls.Add(Me.LR3)
        Me.Panel1.Controls.Add(Me.LNR2)
        Me.Panel1.Controls.Add(Me.LR2)
        Me.Panel1.Controls.Add(Me.LNR1)
        Me.Panel1.Controls.Add(Me.LR1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(5, 102)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(223, 111)
        '
        'Lavg
        '
        Me.Lavg.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Lavg.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Lavg.Location = New System.Drawing.Point(153, 208)
        Me.Lavg.Name = "Lavg"
        Me.Lavg.Size = New System.Drawing.Size(69, 24)
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(18, 209)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 23)
        Me.Label13.Text = "Average N Rate"
        '
        'LNR3
        '
        Me.LNR3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LNR3.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.LNR3.Location = New System.Drawing.Point(147, 56)
        Me.LNR3.Name = "LNR3"
        Me.LNR3.Size = New System.Drawing.Size(58, 22)
        '
        'LR4
        '
        Me.LR4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LR4.Location = New System.Drawing.Point(8, 88)
        Me.LR4.Name = "LR4"
        Me.LR4.Size = New System.Drawing.Size(61, 18)
        '
        'LNR4
        '
        Me.LNR4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LNR4.Location = New System.Drawing.Point(144, 82)
        Me.LNR4.Name = "LNR4"
        Me.LNR4.Size = New System.Drawing.Size(54, 23)
        '
        'FldName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Lavg)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNUE_PP)
        Me.Controls.Add(Me.txtNUE)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.mainMenu1
        Me.Name = "FldName"
        Me.Text = "RAMP Analyzer"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
