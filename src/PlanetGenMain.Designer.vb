Partial Public Class PlanetGenMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PlanetDayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetObliquityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetYearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetArgPeriLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetTimePeriLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetObliquityLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetArgPeriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetDayLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetTimePeriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetAlbedoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetSMALabel As System.Windows.Forms.Label
    Friend WithEvents PlanetAlbedoLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetClassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetEccLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetOrbIncLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetLongANLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetSMATextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetEccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetMassHScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents PlanetOrbIncTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetLongANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetOrbParaLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetClassLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetTempLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetSMAHScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents PlanetMassLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetRadiusLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetAlbedoHScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents PlanetDensityLabel As System.Windows.Forms.Label
    Friend WithEvents StarAgeHScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents PlanetGravityLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetMassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetRadiusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetDensityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star1ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Star1NumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Star1TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PlanetGravityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Title As System.Windows.Forms.Label
    Friend WithEvents PlanetDensityHScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents StarOrbitalParametersButton As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents PrimaryBox As System.Windows.Forms.GroupBox
    Friend WithEvents SepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SepLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetBox As System.Windows.Forms.GroupBox
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents Star2TypeLabel As System.Windows.Forms.Label
    Friend WithEvents Star2MassLabel As System.Windows.Forms.Label
    Friend WithEvents Star2TempLabel As System.Windows.Forms.Label
    Friend WithEvents Star2LumnLabel As System.Windows.Forms.Label
    Friend WithEvents MenuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents Star2TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star2MassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star1TypeLabel As System.Windows.Forms.Label
    Friend WithEvents Star2TempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star2LumnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BinaryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Star1MassLabel As System.Windows.Forms.Label
    Friend WithEvents StarFeHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StarAgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star1LumnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star1TempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star1TempLabel As System.Windows.Forms.Label
    Friend WithEvents Star1MassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StarFeHLabel As System.Windows.Forms.Label
    Friend WithEvents Star1LumnLabel As System.Windows.Forms.Label
    Friend WithEvents StarAgeLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetYearLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Title = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuFileExit = New System.Windows.Forms.MenuItem
        Me.PrimaryBox = New System.Windows.Forms.GroupBox
        Me.Star1TypeComboBox = New System.Windows.Forms.ComboBox
        Me.Star1NumberComboBox = New System.Windows.Forms.ComboBox
        Me.Star1ClassComboBox = New System.Windows.Forms.ComboBox
        Me.StarOrbitalParametersButton = New System.Windows.Forms.Button
        Me.SepTextBox = New System.Windows.Forms.TextBox
        Me.SepLabel = New System.Windows.Forms.Label
        Me.Star2LumnTextBox = New System.Windows.Forms.TextBox
        Me.Star2TempTextBox = New System.Windows.Forms.TextBox
        Me.Star2MassTextBox = New System.Windows.Forms.TextBox
        Me.Star2TypeTextBox = New System.Windows.Forms.TextBox
        Me.Star2LumnLabel = New System.Windows.Forms.Label
        Me.Star2TempLabel = New System.Windows.Forms.Label
        Me.Star2MassLabel = New System.Windows.Forms.Label
        Me.Star2TypeLabel = New System.Windows.Forms.Label
        Me.BinaryCheckBox = New System.Windows.Forms.CheckBox
        Me.StarFeHTextBox = New System.Windows.Forms.TextBox
        Me.StarAgeTextBox = New System.Windows.Forms.TextBox
        Me.Star1LumnTextBox = New System.Windows.Forms.TextBox
        Me.Star1TempTextBox = New System.Windows.Forms.TextBox
        Me.Star1MassTextBox = New System.Windows.Forms.TextBox
        Me.StarFeHLabel = New System.Windows.Forms.Label
        Me.StarAgeLabel = New System.Windows.Forms.Label
        Me.Star1LumnLabel = New System.Windows.Forms.Label
        Me.Star1TempLabel = New System.Windows.Forms.Label
        Me.Star1MassLabel = New System.Windows.Forms.Label
        Me.Star1TypeLabel = New System.Windows.Forms.Label
        Me.PlanetBox = New System.Windows.Forms.GroupBox
        Me.PlanetAlbedoHScrollBar = New System.Windows.Forms.HScrollBar
        Me.PlanetDensityHScrollBar = New System.Windows.Forms.HScrollBar
        Me.PlanetSMAHScrollBar = New System.Windows.Forms.HScrollBar
        Me.PlanetMassHScrollBar = New System.Windows.Forms.HScrollBar
        Me.PlanetTempTextBox = New System.Windows.Forms.TextBox
        Me.PlanetTempLabel = New System.Windows.Forms.Label
        Me.PlanetAlbedoTextBox = New System.Windows.Forms.TextBox
        Me.PlanetAlbedoLabel = New System.Windows.Forms.Label
        Me.PlanetYearTextBox = New System.Windows.Forms.TextBox
        Me.PlanetObliquityTextBox = New System.Windows.Forms.TextBox
        Me.PlanetDayTextBox = New System.Windows.Forms.TextBox
        Me.PlanetYearLabel = New System.Windows.Forms.Label
        Me.PlanetObliquityLabel = New System.Windows.Forms.Label
        Me.PlanetDayLabel = New System.Windows.Forms.Label
        Me.PlanetTimePeriTextBox = New System.Windows.Forms.TextBox
        Me.PlanetArgPeriTextBox = New System.Windows.Forms.TextBox
        Me.PlanetTimePeriLabel = New System.Windows.Forms.Label
        Me.PlanetArgPeriLabel = New System.Windows.Forms.Label
        Me.PlanetLongANTextBox = New System.Windows.Forms.TextBox
        Me.PlanetOrbIncTextBox = New System.Windows.Forms.TextBox
        Me.PlanetEccTextBox = New System.Windows.Forms.TextBox
        Me.PlanetSMATextBox = New System.Windows.Forms.TextBox
        Me.PlanetLongANLabel = New System.Windows.Forms.Label
        Me.PlanetOrbIncLabel = New System.Windows.Forms.Label
        Me.PlanetEccLabel = New System.Windows.Forms.Label
        Me.PlanetSMALabel = New System.Windows.Forms.Label
        Me.PlanetOrbParaLabel = New System.Windows.Forms.Label
        Me.PlanetClassTextBox = New System.Windows.Forms.TextBox
        Me.PlanetClassLabel = New System.Windows.Forms.Label
        Me.PlanetGravityTextBox = New System.Windows.Forms.TextBox
        Me.PlanetDensityTextBox = New System.Windows.Forms.TextBox
        Me.PlanetRadiusTextBox = New System.Windows.Forms.TextBox
        Me.PlanetMassTextBox = New System.Windows.Forms.TextBox
        Me.PlanetGravityLabel = New System.Windows.Forms.Label
        Me.PlanetDensityLabel = New System.Windows.Forms.Label
        Me.PlanetRadiusLabel = New System.Windows.Forms.Label
        Me.PlanetMassLabel = New System.Windows.Forms.Label
        Me.StarAgeHScrollBar = New System.Windows.Forms.HScrollBar
        Me.PrimaryBox.SuspendLayout()
        Me.PlanetBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Title
        '
        Me.Title.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.Location = New System.Drawing.Point(340, 16)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(120, 16)
        Me.Title.TabIndex = 0
        Me.Title.Text = "Planet Gen 0.03"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile})
        '
        'MenuFile
        '
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFileExit})
        Me.MenuFile.ShowShortcut = False
        Me.MenuFile.Text = "&File"
        '
        'MenuFileExit
        '
        Me.MenuFileExit.Index = 0
        Me.MenuFileExit.Text = "E&xit"
        '
        'PrimaryBox
        '
        Me.PrimaryBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.StarAgeHScrollBar, Me.Star1TypeComboBox, Me.Star1NumberComboBox, Me.Star1ClassComboBox, Me.StarOrbitalParametersButton, Me.SepTextBox, Me.SepLabel, Me.Star2LumnTextBox, Me.Star2TempTextBox, Me.Star2MassTextBox, Me.Star2TypeTextBox, Me.Star2LumnLabel, Me.Star2TempLabel, Me.Star2MassLabel, Me.Star2TypeLabel, Me.BinaryCheckBox, Me.StarFeHTextBox, Me.StarAgeTextBox, Me.Star1LumnTextBox, Me.Star1TempTextBox, Me.Star1MassTextBox, Me.StarFeHLabel, Me.StarAgeLabel, Me.Star1LumnLabel, Me.Star1TempLabel, Me.Star1MassLabel, Me.Star1TypeLabel})
        Me.PrimaryBox.Location = New System.Drawing.Point(24, 40)
        Me.PrimaryBox.Name = "PrimaryBox"
        Me.PrimaryBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrimaryBox.Size = New System.Drawing.Size(752, 144)
        Me.PrimaryBox.TabIndex = 1
        Me.PrimaryBox.TabStop = False
        Me.PrimaryBox.Text = "Primary"
        '
        'Star1TypeComboBox
        '
        Me.Star1TypeComboBox.Enabled = False
        Me.Star1TypeComboBox.Items.AddRange(New Object() {"I", "II", "III", "IV", "V", "D"})
        Me.Star1TypeComboBox.Location = New System.Drawing.Point(144, 20)
        Me.Star1TypeComboBox.Name = "Star1TypeComboBox"
        Me.Star1TypeComboBox.Size = New System.Drawing.Size(36, 21)
        Me.Star1TypeComboBox.TabIndex = 3
        Me.Star1TypeComboBox.Text = "V"
        '
        'Star1NumberComboBox
        '
        Me.Star1NumberComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Star1NumberComboBox.Location = New System.Drawing.Point(108, 20)
        Me.Star1NumberComboBox.Name = "Star1NumberComboBox"
        Me.Star1NumberComboBox.Size = New System.Drawing.Size(36, 21)
        Me.Star1NumberComboBox.TabIndex = 2
        Me.Star1NumberComboBox.Text = "0"
        '
        'Star1ClassComboBox
        '
        Me.Star1ClassComboBox.Items.AddRange(New Object() {"O", "B", "A", "F", "G", "K", "M"})
        Me.Star1ClassComboBox.Location = New System.Drawing.Point(72, 20)
        Me.Star1ClassComboBox.Name = "Star1ClassComboBox"
        Me.Star1ClassComboBox.Size = New System.Drawing.Size(36, 21)
        Me.Star1ClassComboBox.TabIndex = 1
        Me.Star1ClassComboBox.Text = "M"
        '
        'StarOrbitalParametersButton
        '
        Me.StarOrbitalParametersButton.Location = New System.Drawing.Point(632, 56)
        Me.StarOrbitalParametersButton.Name = "StarOrbitalParametersButton"
        Me.StarOrbitalParametersButton.Size = New System.Drawing.Size(88, 48)
        Me.StarOrbitalParametersButton.TabIndex = 23
        Me.StarOrbitalParametersButton.Text = "Orbital Parameters"
        Me.StarOrbitalParametersButton.Visible = False
        '
        'SepTextBox
        '
        Me.SepTextBox.Location = New System.Drawing.Point(280, 112)
        Me.SepTextBox.Name = "SepTextBox"
        Me.SepTextBox.Size = New System.Drawing.Size(64, 21)
        Me.SepTextBox.TabIndex = 22
        Me.SepTextBox.Text = ""
        Me.SepTextBox.Visible = False
        '
        'SepLabel
        '
        Me.SepLabel.Location = New System.Drawing.Point(228, 116)
        Me.SepLabel.Name = "SepLabel"
        Me.SepLabel.Size = New System.Drawing.Size(48, 16)
        Me.SepLabel.TabIndex = 21
        Me.SepLabel.Text = "Sep:"
        Me.SepLabel.Visible = False
        '
        'Star2LumnTextBox
        '
        Me.Star2LumnTextBox.Location = New System.Drawing.Point(556, 112)
        Me.Star2LumnTextBox.Name = "Star2LumnTextBox"
        Me.Star2LumnTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star2LumnTextBox.TabIndex = 20
        Me.Star2LumnTextBox.Text = ""
        Me.Star2LumnTextBox.Visible = False
        '
        'Star2TempTextBox
        '
        Me.Star2TempTextBox.Location = New System.Drawing.Point(556, 84)
        Me.Star2TempTextBox.Name = "Star2TempTextBox"
        Me.Star2TempTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star2TempTextBox.TabIndex = 19
        Me.Star2TempTextBox.Text = ""
        Me.Star2TempTextBox.Visible = False
        '
        'Star2MassTextBox
        '
        Me.Star2MassTextBox.Location = New System.Drawing.Point(556, 56)
        Me.Star2MassTextBox.Name = "Star2MassTextBox"
        Me.Star2MassTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star2MassTextBox.TabIndex = 18
        Me.Star2MassTextBox.Text = ""
        Me.Star2MassTextBox.Visible = False
        '
        'Star2TypeTextBox
        '
        Me.Star2TypeTextBox.Location = New System.Drawing.Point(556, 20)
        Me.Star2TypeTextBox.Name = "Star2TypeTextBox"
        Me.Star2TypeTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star2TypeTextBox.TabIndex = 17
        Me.Star2TypeTextBox.Text = ""
        Me.Star2TypeTextBox.Visible = False
        '
        'Star2LumnLabel
        '
        Me.Star2LumnLabel.Location = New System.Drawing.Point(508, 116)
        Me.Star2LumnLabel.Name = "Star2LumnLabel"
        Me.Star2LumnLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star2LumnLabel.TabIndex = 16
        Me.Star2LumnLabel.Text = "Lumn:"
        Me.Star2LumnLabel.Visible = False
        '
        'Star2TempLabel
        '
        Me.Star2TempLabel.Location = New System.Drawing.Point(508, 88)
        Me.Star2TempLabel.Name = "Star2TempLabel"
        Me.Star2TempLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star2TempLabel.TabIndex = 15
        Me.Star2TempLabel.Text = "Temp:"
        Me.Star2TempLabel.Visible = False
        '
        'Star2MassLabel
        '
        Me.Star2MassLabel.Location = New System.Drawing.Point(508, 60)
        Me.Star2MassLabel.Name = "Star2MassLabel"
        Me.Star2MassLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star2MassLabel.TabIndex = 14
        Me.Star2MassLabel.Text = "Mass:"
        Me.Star2MassLabel.Visible = False
        '
        'Star2TypeLabel
        '
        Me.Star2TypeLabel.Location = New System.Drawing.Point(508, 24)
        Me.Star2TypeLabel.Name = "Star2TypeLabel"
        Me.Star2TypeLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star2TypeLabel.TabIndex = 13
        Me.Star2TypeLabel.Text = "Type:"
        Me.Star2TypeLabel.Visible = False
        '
        'BinaryCheckBox
        '
        Me.BinaryCheckBox.Enabled = False
        Me.BinaryCheckBox.Location = New System.Drawing.Point(252, 84)
        Me.BinaryCheckBox.Name = "BinaryCheckBox"
        Me.BinaryCheckBox.Size = New System.Drawing.Size(92, 24)
        Me.BinaryCheckBox.TabIndex = 12
        Me.BinaryCheckBox.Text = "Binary Star"
        Me.BinaryCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StarFeHTextBox
        '
        Me.StarFeHTextBox.Location = New System.Drawing.Point(280, 56)
        Me.StarFeHTextBox.Name = "StarFeHTextBox"
        Me.StarFeHTextBox.ReadOnly = True
        Me.StarFeHTextBox.Size = New System.Drawing.Size(64, 21)
        Me.StarFeHTextBox.TabIndex = 11
        Me.StarFeHTextBox.Text = ""
        '
        'StarAgeTextBox
        '
        Me.StarAgeTextBox.Location = New System.Drawing.Point(280, 20)
        Me.StarAgeTextBox.Name = "StarAgeTextBox"
        Me.StarAgeTextBox.ReadOnly = True
        Me.StarAgeTextBox.Size = New System.Drawing.Size(64, 21)
        Me.StarAgeTextBox.TabIndex = 10
        Me.StarAgeTextBox.Text = "5.000"
        '
        'Star1LumnTextBox
        '
        Me.Star1LumnTextBox.Location = New System.Drawing.Point(72, 112)
        Me.Star1LumnTextBox.Name = "Star1LumnTextBox"
        Me.Star1LumnTextBox.ReadOnly = True
        Me.Star1LumnTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star1LumnTextBox.TabIndex = 9
        Me.Star1LumnTextBox.Text = ""
        '
        'Star1TempTextBox
        '
        Me.Star1TempTextBox.Location = New System.Drawing.Point(72, 84)
        Me.Star1TempTextBox.Name = "Star1TempTextBox"
        Me.Star1TempTextBox.ReadOnly = True
        Me.Star1TempTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star1TempTextBox.TabIndex = 8
        Me.Star1TempTextBox.Text = ""
        '
        'Star1MassTextBox
        '
        Me.Star1MassTextBox.Location = New System.Drawing.Point(72, 56)
        Me.Star1MassTextBox.Name = "Star1MassTextBox"
        Me.Star1MassTextBox.ReadOnly = True
        Me.Star1MassTextBox.Size = New System.Drawing.Size(64, 21)
        Me.Star1MassTextBox.TabIndex = 7
        Me.Star1MassTextBox.Text = ""
        '
        'StarFeHLabel
        '
        Me.StarFeHLabel.Location = New System.Drawing.Point(224, 60)
        Me.StarFeHLabel.Name = "StarFeHLabel"
        Me.StarFeHLabel.Size = New System.Drawing.Size(48, 16)
        Me.StarFeHLabel.TabIndex = 5
        Me.StarFeHLabel.Text = "[Fe/H]:"
        '
        'StarAgeLabel
        '
        Me.StarAgeLabel.Location = New System.Drawing.Point(228, 24)
        Me.StarAgeLabel.Name = "StarAgeLabel"
        Me.StarAgeLabel.Size = New System.Drawing.Size(48, 16)
        Me.StarAgeLabel.TabIndex = 4
        Me.StarAgeLabel.Text = "Age:"
        '
        'Star1LumnLabel
        '
        Me.Star1LumnLabel.Location = New System.Drawing.Point(24, 116)
        Me.Star1LumnLabel.Name = "Star1LumnLabel"
        Me.Star1LumnLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star1LumnLabel.TabIndex = 3
        Me.Star1LumnLabel.Text = "Lumn:"
        '
        'Star1TempLabel
        '
        Me.Star1TempLabel.Location = New System.Drawing.Point(24, 88)
        Me.Star1TempLabel.Name = "Star1TempLabel"
        Me.Star1TempLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star1TempLabel.TabIndex = 2
        Me.Star1TempLabel.Text = "Temp:"
        '
        'Star1MassLabel
        '
        Me.Star1MassLabel.Location = New System.Drawing.Point(24, 60)
        Me.Star1MassLabel.Name = "Star1MassLabel"
        Me.Star1MassLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star1MassLabel.TabIndex = 1
        Me.Star1MassLabel.Text = "Mass:"
        '
        'Star1TypeLabel
        '
        Me.Star1TypeLabel.Location = New System.Drawing.Point(24, 24)
        Me.Star1TypeLabel.Name = "Star1TypeLabel"
        Me.Star1TypeLabel.Size = New System.Drawing.Size(44, 16)
        Me.Star1TypeLabel.TabIndex = 0
        Me.Star1TypeLabel.Text = "Type:"
        '
        'PlanetBox
        '
        Me.PlanetBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.PlanetAlbedoHScrollBar, Me.PlanetDensityHScrollBar, Me.PlanetSMAHScrollBar, Me.PlanetMassHScrollBar, Me.PlanetTempTextBox, Me.PlanetTempLabel, Me.PlanetAlbedoTextBox, Me.PlanetAlbedoLabel, Me.PlanetYearTextBox, Me.PlanetObliquityTextBox, Me.PlanetDayTextBox, Me.PlanetYearLabel, Me.PlanetObliquityLabel, Me.PlanetDayLabel, Me.PlanetTimePeriTextBox, Me.PlanetArgPeriTextBox, Me.PlanetTimePeriLabel, Me.PlanetArgPeriLabel, Me.PlanetLongANTextBox, Me.PlanetOrbIncTextBox, Me.PlanetEccTextBox, Me.PlanetSMATextBox, Me.PlanetLongANLabel, Me.PlanetOrbIncLabel, Me.PlanetEccLabel, Me.PlanetSMALabel, Me.PlanetOrbParaLabel, Me.PlanetClassTextBox, Me.PlanetClassLabel, Me.PlanetGravityTextBox, Me.PlanetDensityTextBox, Me.PlanetRadiusTextBox, Me.PlanetMassTextBox, Me.PlanetGravityLabel, Me.PlanetDensityLabel, Me.PlanetRadiusLabel, Me.PlanetMassLabel})
        Me.PlanetBox.Location = New System.Drawing.Point(24, 216)
        Me.PlanetBox.Name = "PlanetBox"
        Me.PlanetBox.Size = New System.Drawing.Size(584, 264)
        Me.PlanetBox.TabIndex = 2
        Me.PlanetBox.TabStop = False
        Me.PlanetBox.Text = "Planet"
        '
        'PlanetAlbedoHScrollBar
        '
        Me.PlanetAlbedoHScrollBar.Location = New System.Drawing.Point(236, 168)
        Me.PlanetAlbedoHScrollBar.Maximum = 1008
        Me.PlanetAlbedoHScrollBar.Minimum = 1
        Me.PlanetAlbedoHScrollBar.Name = "PlanetAlbedoHScrollBar"
        Me.PlanetAlbedoHScrollBar.Size = New System.Drawing.Size(64, 12)
        Me.PlanetAlbedoHScrollBar.TabIndex = 47
        Me.PlanetAlbedoHScrollBar.Value = 150
        '
        'PlanetDensityHScrollBar
        '
        Me.PlanetDensityHScrollBar.Location = New System.Drawing.Point(84, 132)
        Me.PlanetDensityHScrollBar.Maximum = 2009
        Me.PlanetDensityHScrollBar.Minimum = 100
        Me.PlanetDensityHScrollBar.Name = "PlanetDensityHScrollBar"
        Me.PlanetDensityHScrollBar.Size = New System.Drawing.Size(64, 12)
        Me.PlanetDensityHScrollBar.TabIndex = 46
        Me.PlanetDensityHScrollBar.Value = 800
        '
        'PlanetSMAHScrollBar
        '
        Me.PlanetSMAHScrollBar.LargeChange = 100
        Me.PlanetSMAHScrollBar.Location = New System.Drawing.Point(472, 68)
        Me.PlanetSMAHScrollBar.Maximum = 2099
        Me.PlanetSMAHScrollBar.Minimum = 1
        Me.PlanetSMAHScrollBar.Name = "PlanetSMAHScrollBar"
        Me.PlanetSMAHScrollBar.Size = New System.Drawing.Size(64, 12)
        Me.PlanetSMAHScrollBar.TabIndex = 45
        Me.PlanetSMAHScrollBar.Value = 500
        '
        'PlanetMassHScrollBar
        '
        Me.PlanetMassHScrollBar.LargeChange = 100
        Me.PlanetMassHScrollBar.Location = New System.Drawing.Point(84, 68)
        Me.PlanetMassHScrollBar.Maximum = 2099
        Me.PlanetMassHScrollBar.Minimum = 1
        Me.PlanetMassHScrollBar.Name = "PlanetMassHScrollBar"
        Me.PlanetMassHScrollBar.Size = New System.Drawing.Size(64, 12)
        Me.PlanetMassHScrollBar.TabIndex = 44
        Me.PlanetMassHScrollBar.Value = 500
        '
        'PlanetTempTextBox
        '
        Me.PlanetTempTextBox.Location = New System.Drawing.Point(116, 184)
        Me.PlanetTempTextBox.Name = "PlanetTempTextBox"
        Me.PlanetTempTextBox.ReadOnly = True
        Me.PlanetTempTextBox.Size = New System.Drawing.Size(120, 21)
        Me.PlanetTempTextBox.TabIndex = 42
        Me.PlanetTempTextBox.TabStop = False
        Me.PlanetTempTextBox.Text = ""
        '
        'PlanetTempLabel
        '
        Me.PlanetTempLabel.Location = New System.Drawing.Point(24, 188)
        Me.PlanetTempLabel.Name = "PlanetTempLabel"
        Me.PlanetTempLabel.Size = New System.Drawing.Size(84, 16)
        Me.PlanetTempLabel.TabIndex = 41
        Me.PlanetTempLabel.Text = "Temperature:"
        '
        'PlanetAlbedoTextBox
        '
        Me.PlanetAlbedoTextBox.Location = New System.Drawing.Point(236, 148)
        Me.PlanetAlbedoTextBox.Name = "PlanetAlbedoTextBox"
        Me.PlanetAlbedoTextBox.ReadOnly = True
        Me.PlanetAlbedoTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetAlbedoTextBox.TabIndex = 40
        Me.PlanetAlbedoTextBox.Text = "0.15"
        '
        'PlanetAlbedoLabel
        '
        Me.PlanetAlbedoLabel.Location = New System.Drawing.Point(176, 152)
        Me.PlanetAlbedoLabel.Name = "PlanetAlbedoLabel"
        Me.PlanetAlbedoLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetAlbedoLabel.TabIndex = 39
        Me.PlanetAlbedoLabel.Text = "Albedo:"
        '
        'PlanetYearTextBox
        '
        Me.PlanetYearTextBox.Location = New System.Drawing.Point(236, 112)
        Me.PlanetYearTextBox.Name = "PlanetYearTextBox"
        Me.PlanetYearTextBox.ReadOnly = True
        Me.PlanetYearTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetYearTextBox.TabIndex = 38
        Me.PlanetYearTextBox.TabStop = False
        Me.PlanetYearTextBox.Text = ""
        '
        'PlanetObliquityTextBox
        '
        Me.PlanetObliquityTextBox.Location = New System.Drawing.Point(236, 84)
        Me.PlanetObliquityTextBox.Name = "PlanetObliquityTextBox"
        Me.PlanetObliquityTextBox.ReadOnly = True
        Me.PlanetObliquityTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetObliquityTextBox.TabIndex = 37
        Me.PlanetObliquityTextBox.Text = ""
        '
        'PlanetDayTextBox
        '
        Me.PlanetDayTextBox.Location = New System.Drawing.Point(236, 48)
        Me.PlanetDayTextBox.Name = "PlanetDayTextBox"
        Me.PlanetDayTextBox.ReadOnly = True
        Me.PlanetDayTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetDayTextBox.TabIndex = 36
        Me.PlanetDayTextBox.Text = ""
        '
        'PlanetYearLabel
        '
        Me.PlanetYearLabel.Location = New System.Drawing.Point(176, 116)
        Me.PlanetYearLabel.Name = "PlanetYearLabel"
        Me.PlanetYearLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetYearLabel.TabIndex = 35
        Me.PlanetYearLabel.Text = "Year:"
        '
        'PlanetObliquityLabel
        '
        Me.PlanetObliquityLabel.Location = New System.Drawing.Point(176, 88)
        Me.PlanetObliquityLabel.Name = "PlanetObliquityLabel"
        Me.PlanetObliquityLabel.Size = New System.Drawing.Size(60, 16)
        Me.PlanetObliquityLabel.TabIndex = 34
        Me.PlanetObliquityLabel.Text = "Obliquity:"
        '
        'PlanetDayLabel
        '
        Me.PlanetDayLabel.Location = New System.Drawing.Point(176, 52)
        Me.PlanetDayLabel.Name = "PlanetDayLabel"
        Me.PlanetDayLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetDayLabel.TabIndex = 33
        Me.PlanetDayLabel.Text = "Day:"
        '
        'PlanetTimePeriTextBox
        '
        Me.PlanetTimePeriTextBox.Location = New System.Drawing.Point(472, 196)
        Me.PlanetTimePeriTextBox.Name = "PlanetTimePeriTextBox"
        Me.PlanetTimePeriTextBox.ReadOnly = True
        Me.PlanetTimePeriTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetTimePeriTextBox.TabIndex = 32
        Me.PlanetTimePeriTextBox.Text = ""
        '
        'PlanetArgPeriTextBox
        '
        Me.PlanetArgPeriTextBox.Location = New System.Drawing.Point(472, 168)
        Me.PlanetArgPeriTextBox.Name = "PlanetArgPeriTextBox"
        Me.PlanetArgPeriTextBox.ReadOnly = True
        Me.PlanetArgPeriTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetArgPeriTextBox.TabIndex = 31
        Me.PlanetArgPeriTextBox.Text = ""
        '
        'PlanetTimePeriLabel
        '
        Me.PlanetTimePeriLabel.Location = New System.Drawing.Point(356, 200)
        Me.PlanetTimePeriLabel.Name = "PlanetTimePeriLabel"
        Me.PlanetTimePeriLabel.Size = New System.Drawing.Size(112, 16)
        Me.PlanetTimePeriLabel.TabIndex = 30
        Me.PlanetTimePeriLabel.Text = "Time of periastra:"
        '
        'PlanetArgPeriLabel
        '
        Me.PlanetArgPeriLabel.Location = New System.Drawing.Point(356, 172)
        Me.PlanetArgPeriLabel.Name = "PlanetArgPeriLabel"
        Me.PlanetArgPeriLabel.Size = New System.Drawing.Size(112, 16)
        Me.PlanetArgPeriLabel.TabIndex = 29
        Me.PlanetArgPeriLabel.Text = "Arg. of periastra:"
        '
        'PlanetLongANTextBox
        '
        Me.PlanetLongANTextBox.Location = New System.Drawing.Point(472, 140)
        Me.PlanetLongANTextBox.Name = "PlanetLongANTextBox"
        Me.PlanetLongANTextBox.ReadOnly = True
        Me.PlanetLongANTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetLongANTextBox.TabIndex = 28
        Me.PlanetLongANTextBox.Text = ""
        '
        'PlanetOrbIncTextBox
        '
        Me.PlanetOrbIncTextBox.Location = New System.Drawing.Point(472, 112)
        Me.PlanetOrbIncTextBox.Name = "PlanetOrbIncTextBox"
        Me.PlanetOrbIncTextBox.ReadOnly = True
        Me.PlanetOrbIncTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetOrbIncTextBox.TabIndex = 27
        Me.PlanetOrbIncTextBox.Text = ""
        '
        'PlanetEccTextBox
        '
        Me.PlanetEccTextBox.Location = New System.Drawing.Point(472, 84)
        Me.PlanetEccTextBox.Name = "PlanetEccTextBox"
        Me.PlanetEccTextBox.ReadOnly = True
        Me.PlanetEccTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetEccTextBox.TabIndex = 26
        Me.PlanetEccTextBox.Text = ""
        '
        'PlanetSMATextBox
        '
        Me.PlanetSMATextBox.Location = New System.Drawing.Point(472, 48)
        Me.PlanetSMATextBox.Name = "PlanetSMATextBox"
        Me.PlanetSMATextBox.ReadOnly = True
        Me.PlanetSMATextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetSMATextBox.TabIndex = 25
        Me.PlanetSMATextBox.Text = "1.000"
        '
        'PlanetLongANLabel
        '
        Me.PlanetLongANLabel.Location = New System.Drawing.Point(356, 144)
        Me.PlanetLongANLabel.Name = "PlanetLongANLabel"
        Me.PlanetLongANLabel.Size = New System.Drawing.Size(112, 16)
        Me.PlanetLongANLabel.TabIndex = 24
        Me.PlanetLongANLabel.Text = "Long. of asc node:"
        '
        'PlanetOrbIncLabel
        '
        Me.PlanetOrbIncLabel.Location = New System.Drawing.Point(356, 116)
        Me.PlanetOrbIncLabel.Name = "PlanetOrbIncLabel"
        Me.PlanetOrbIncLabel.Size = New System.Drawing.Size(112, 16)
        Me.PlanetOrbIncLabel.TabIndex = 23
        Me.PlanetOrbIncLabel.Text = "Orbital inclination:"
        '
        'PlanetEccLabel
        '
        Me.PlanetEccLabel.Location = New System.Drawing.Point(356, 88)
        Me.PlanetEccLabel.Name = "PlanetEccLabel"
        Me.PlanetEccLabel.Size = New System.Drawing.Size(112, 16)
        Me.PlanetEccLabel.TabIndex = 22
        Me.PlanetEccLabel.Text = "Eccentricity:"
        '
        'PlanetSMALabel
        '
        Me.PlanetSMALabel.Location = New System.Drawing.Point(356, 52)
        Me.PlanetSMALabel.Name = "PlanetSMALabel"
        Me.PlanetSMALabel.Size = New System.Drawing.Size(112, 16)
        Me.PlanetSMALabel.TabIndex = 21
        Me.PlanetSMALabel.Text = "Semi-major axis:"
        '
        'PlanetOrbParaLabel
        '
        Me.PlanetOrbParaLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlanetOrbParaLabel.Location = New System.Drawing.Point(356, 20)
        Me.PlanetOrbParaLabel.Name = "PlanetOrbParaLabel"
        Me.PlanetOrbParaLabel.Size = New System.Drawing.Size(148, 20)
        Me.PlanetOrbParaLabel.TabIndex = 20
        Me.PlanetOrbParaLabel.Text = "Orbital Parameters"
        '
        'PlanetClassTextBox
        '
        Me.PlanetClassTextBox.Location = New System.Drawing.Point(84, 20)
        Me.PlanetClassTextBox.Name = "PlanetClassTextBox"
        Me.PlanetClassTextBox.ReadOnly = True
        Me.PlanetClassTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetClassTextBox.TabIndex = 19
        Me.PlanetClassTextBox.TabStop = False
        Me.PlanetClassTextBox.Text = ""
        '
        'PlanetClassLabel
        '
        Me.PlanetClassLabel.Location = New System.Drawing.Point(24, 24)
        Me.PlanetClassLabel.Name = "PlanetClassLabel"
        Me.PlanetClassLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetClassLabel.TabIndex = 18
        Me.PlanetClassLabel.Text = "Class:"
        '
        'PlanetGravityTextBox
        '
        Me.PlanetGravityTextBox.Location = New System.Drawing.Point(84, 148)
        Me.PlanetGravityTextBox.Name = "PlanetGravityTextBox"
        Me.PlanetGravityTextBox.ReadOnly = True
        Me.PlanetGravityTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetGravityTextBox.TabIndex = 17
        Me.PlanetGravityTextBox.TabStop = False
        Me.PlanetGravityTextBox.Text = ""
        '
        'PlanetDensityTextBox
        '
        Me.PlanetDensityTextBox.Location = New System.Drawing.Point(84, 112)
        Me.PlanetDensityTextBox.Name = "PlanetDensityTextBox"
        Me.PlanetDensityTextBox.ReadOnly = True
        Me.PlanetDensityTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetDensityTextBox.TabIndex = 16
        Me.PlanetDensityTextBox.Text = "0.800"
        '
        'PlanetRadiusTextBox
        '
        Me.PlanetRadiusTextBox.Location = New System.Drawing.Point(84, 84)
        Me.PlanetRadiusTextBox.Name = "PlanetRadiusTextBox"
        Me.PlanetRadiusTextBox.ReadOnly = True
        Me.PlanetRadiusTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetRadiusTextBox.TabIndex = 15
        Me.PlanetRadiusTextBox.TabStop = False
        Me.PlanetRadiusTextBox.Text = ""
        '
        'PlanetMassTextBox
        '
        Me.PlanetMassTextBox.AcceptsReturn = True
        Me.PlanetMassTextBox.Location = New System.Drawing.Point(84, 48)
        Me.PlanetMassTextBox.Name = "PlanetMassTextBox"
        Me.PlanetMassTextBox.ReadOnly = True
        Me.PlanetMassTextBox.Size = New System.Drawing.Size(64, 21)
        Me.PlanetMassTextBox.TabIndex = 14
        Me.PlanetMassTextBox.Text = "1.000"
        '
        'PlanetGravityLabel
        '
        Me.PlanetGravityLabel.Location = New System.Drawing.Point(24, 152)
        Me.PlanetGravityLabel.Name = "PlanetGravityLabel"
        Me.PlanetGravityLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetGravityLabel.TabIndex = 13
        Me.PlanetGravityLabel.Text = "Gravity:"
        '
        'PlanetDensityLabel
        '
        Me.PlanetDensityLabel.Location = New System.Drawing.Point(24, 116)
        Me.PlanetDensityLabel.Name = "PlanetDensityLabel"
        Me.PlanetDensityLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetDensityLabel.TabIndex = 12
        Me.PlanetDensityLabel.Text = "Density:"
        '
        'PlanetRadiusLabel
        '
        Me.PlanetRadiusLabel.Location = New System.Drawing.Point(24, 88)
        Me.PlanetRadiusLabel.Name = "PlanetRadiusLabel"
        Me.PlanetRadiusLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetRadiusLabel.TabIndex = 11
        Me.PlanetRadiusLabel.Text = "Radius:"
        '
        'PlanetMassLabel
        '
        Me.PlanetMassLabel.Location = New System.Drawing.Point(24, 52)
        Me.PlanetMassLabel.Name = "PlanetMassLabel"
        Me.PlanetMassLabel.Size = New System.Drawing.Size(56, 16)
        Me.PlanetMassLabel.TabIndex = 10
        Me.PlanetMassLabel.Text = "Mass:"
        '
        'StarAgeHScrollBar
        '
        Me.StarAgeHScrollBar.Location = New System.Drawing.Point(280, 40)
        Me.StarAgeHScrollBar.Maximum = 1009
        Me.StarAgeHScrollBar.Minimum = 1
        Me.StarAgeHScrollBar.Name = "StarAgeHScrollBar"
        Me.StarAgeHScrollBar.Size = New System.Drawing.Size(64, 12)
        Me.StarAgeHScrollBar.TabIndex = 24
        Me.StarAgeHScrollBar.Value = 500
        '
        'PlanetGenMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(794, 547)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PlanetBox, Me.PrimaryBox, Me.Title})
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "PlanetGenMain"
        Me.Text = "PlanetGen 0.03"
        Me.PrimaryBox.ResumeLayout(False)
        Me.PlanetBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
