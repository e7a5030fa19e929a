<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FieldSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FieldSettings))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuEnter = New System.Windows.Forms.MenuItem
        Me.mnuCancel = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.txtMaxYld = New System.Windows.Forms.TextBox
        Me.txtCumGDD = New System.Windows.Forms.TextBox
        Me.txtGrPrice = New System.Windows.Forms.TextBox
        Me.txtFertPrice = New System.Windows.Forms.TextBox
        Me.txtNUE = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNUE_PP = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuEnter)
        Me.mainMenu1.MenuItems.Add(Me.mnuCancel)
        '
        'mnuEnter
        '
        Me.mnuEnter.Text = "Enter"
        '
        'mnuCancel
        '
        Me.mnuCancel.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(-2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 25)
        Me.Label1.Text = " Select Crop Algorithm"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(75, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 38)
        Me.Label12.Text = "GDD or Actv. Grow Days"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(75, 182)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 54)
        Me.Label16.Text = "Grain Price, $/ac or $/ha"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(153, 182)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 54)
        Me.Label18.Text = "Fert. Price, $/ac or $/ha"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(199, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(167, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(73, 35)
        Me.Label20.Text = "TopdressNUE, %"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(0, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 70)
        Me.Label6.Text = "Expected Max Yld, bu/ac or kg/ha"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ComboBox1.Location = New System.Drawing.Point(2, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(234, 26)
        Me.ComboBox1.TabIndex = 20
        '
        'txtMaxYld
        '
        Me.txtMaxYld.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtMaxYld.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtMaxYld.Location = New System.Drawing.Point(2, 60)
        Me.txtMaxYld.Name = "txtMaxYld"
        Me.txtMaxYld.Size = New System.Drawing.Size(64, 23)
        Me.txtMaxYld.TabIndex = 41
        '
        'txtCumGDD
        '
        Me.txtCumGDD.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCumGDD.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtCumGDD.Location = New System.Drawing.Point(79, 60)
        Me.txtCumGDD.Name = "txtCumGDD"
        Me.txtCumGDD.Size = New System.Drawing.Size(66, 23)
        Me.txtCumGDD.TabIndex = 63
        '
        'txtGrPrice
        '
        Me.txtGrPrice.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGrPrice.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtGrPrice.Location = New System.Drawing.Point(79, 156)
        Me.txtGrPrice.Name = "txtGrPrice"
        Me.txtGrPrice.Size = New System.Drawing.Size(68, 23)
        Me.txtGrPrice.TabIndex = 65
        '
        'txtFertPrice
        '
        Me.txtFertPrice.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFertPrice.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtFertPrice.Location = New System.Drawing.Point(167, 156)
        Me.txtFertPrice.Name = "txtFertPrice"
        Me.txtFertPrice.Size = New System.Drawing.Size(67, 23)
        Me.txtFertPrice.TabIndex = 66
        '
        'txtNUE
        '
        Me.txtNUE.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNUE.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtNUE.Location = New System.Drawing.Point(167, 60)
        Me.txtNUE.Name = "txtNUE"
        Me.txtNUE.Size = New System.Drawing.Size(67, 23)
        Me.txtNUE.TabIndex = 67
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(0, 182)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 29)
        Me.Label2.Text = "PrePlnt NUE, %"
        '
        'txtNUE_PP
        '
        Me.txtNUE_PP.Location = New System.Drawing.Point(0, 157)
        Me.txtNUE_PP.Name = "txtNUE_PP"
        Me.txtNUE_PP.Size = New System.Drawing.Size(66, 25)
        Me.txtNUE_PP.TabIndex = 77
        '
        'FieldSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtNUE_PP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNUE)
        Me.Controls.Add(Me.txtFertPrice)
        Me.Controls.Add(Me.txtGrPrice)
        Me.Controls.Add(Me.txtCumGDD)
        Me.Controls.Add(Me.txtMaxYld)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Menu = Me.mainMenu1
        Me.Name = "FieldSettings"
        Me.Text = "Field Settings"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuEnter As System.Windows.Forms.MenuItem
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtMaxYld As System.Windows.Forms.TextBox
    Friend WithEvents txtCumGDD As System.Windows.Forms.TextBox
    Friend WithEvents txtGrPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtFertPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtNUE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNUE_PP As System.Windows.Forms.TextBox
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem

End Class
