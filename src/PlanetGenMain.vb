' Runs a Windows Forms window that works out a star's temperature, mass, luminosity and age from a
' chosen class and subclass. It then works out a planet's radius, gravity, year, class and
' temperature from scroll-bar inputs. Each input handler stores its value in a shared form field,
' writes that value to a text box, and calls Generate, which recomputes every output and rewrites
' the output boxes. Generate reads the planet text boxes only to replace non-positive or
' out-of-range values with defaults, so the fields set by the scroll handlers carry the real
' inputs. The binary check box only shows or hides the second-star controls.
Partial Public Class PlanetGenMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; Application.Run blocks
    ''' here until the form closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New PlanetGenMain())
    End Sub

    Dim PlanetMass, PlanetDensity, PlanetRadius, PlanetGravity As Double
    Dim Star1Temp, Star1Mass, Star1Lumn As Double
    Dim StarSystemAge As Single
    ''' <summary>
    ''' These hold the class's upper temperature (t1), its lower temperature (t2) and the subclass
    ''' digit (t0) across Generate calls, so with no selection in a combo box the previous values
    ''' stay in use.
    ''' </summary>
    Dim t1, t2, t0 As Single
    Dim PlanetOrbit As Double
    Dim PlanetYear As Double
    Dim PlanetAlbedo As Single
    Dim BaseTemp As Double
    Dim PlanetClass As String
    Private Sub Title_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Title.Click

    End Sub

    ''' <summary>
    ''' End stops the process at once, without the form's normal closing events.
    ''' </summary>
    Private Sub MenuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFileExit.Click
        End
    End Sub

    Private Sub Star1TypeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Star1TypeLabel.Click

    End Sub

    ''' <summary>
    ''' The check box does not feed into Generate; it only toggles visibility of the second star's
    ''' controls and the separation and orbital-parameters controls.
    ''' </summary>
    Private Sub BinaryCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BinaryCheckBox.CheckedChanged
        If BinaryCheckBox.CheckState = CheckState.Unchecked Then
            Me.Star2TypeLabel.Visible = False
            Me.Star2TypeTextBox.Visible = False
            Me.Star2MassLabel.Visible = False
            Me.Star2MassTextBox.Visible = False
            Me.Star2TempLabel.Visible = False
            Me.Star2TempTextBox.Visible = False
            Me.Star2LumnLabel.Visible = False
            Me.Star2LumnTextBox.Visible = False
            Me.SepLabel.Visible = False
            Me.SepTextBox.Visible = False
            Me.StarOrbitalParametersButton.Visible = False
        Else
            Me.Star2TypeLabel.Visible = True
            Me.Star2TypeTextBox.Visible = True
            Me.Star2MassLabel.Visible = True
            Me.Star2MassTextBox.Visible = True
            Me.Star2TempLabel.Visible = True
            Me.Star2TempTextBox.Visible = True
            Me.Star2LumnLabel.Visible = True
            Me.Star2LumnTextBox.Visible = True
            Me.SepLabel.Visible = True
            Me.SepTextBox.Visible = True
            Me.StarOrbitalParametersButton.Visible = True
        End If

    End Sub

    Private Sub PlanetGravityTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetGravityTextBox.TextChanged

    End Sub

    Private Sub PlanetMassLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetMassLabel.Click

    End Sub

    Private Sub PlanetRadiusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetRadiusLabel.Click

    End Sub

    Private Sub PlanetDensityLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetDensityLabel.Click

    End Sub

    Private Sub PlanetGravityLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetGravityLabel.Click

    End Sub

    Private Sub PlanetRadiusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetRadiusTextBox.TextChanged

    End Sub


    Private Sub PlanetClassTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetClassTextBox.TextChanged

    End Sub

    Private Sub PlanetClassLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetClassLabel.Click

    End Sub

    Private Sub PlanetEccLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetEccLabel.Click

    End Sub

    Private Sub PlanetDayLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetDayLabel.Click

    End Sub

    Private Sub PlanetObliquityLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetObliquityLabel.Click

    End Sub

    Private Sub PlanetAlbedoLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetAlbedoLabel.Click

    End Sub
    ''' <summary>
    ''' Recomputes all star and planet outputs from the shared fields and combo selections, and
    ''' every input handler calls it as its last step.
    ''' </summary>
    Sub Generate()
        Select Case Star1ClassComboBox.SelectedIndex
            Case 0
                t1 = 75000
                t2 = 25000
            Case 1
                t1 = 25000
                t2 = 11000
            Case 2
                t1 = 11000
                t2 = 7500
            Case 3
                t1 = 7500
                t2 = 6000
            Case 4
                t1 = 6000
                t2 = 5000
            Case 5
                t1 = 5000
                t2 = 3500
            Case 6
                t1 = 3500
                t2 = 1500
        End Select
        Select Case Star1NumberComboBox.SelectedIndex
            Case 0
                t0 = 0
            Case 1
                t0 = 1
            Case 2
                t0 = 2
            Case 3
                t0 = 3
            Case 4
                t0 = 4
            Case 5
                t0 = 5
            Case 6
                t0 = 6
            Case 7
                t0 = 7
            Case 8
                t0 = 8
            Case 9
                t0 = 9
        End Select
        ' Subclass 0 gives the class's upper temperature and each step down moves a tenth toward
        ' the lower one, e.g. index 4 (6000/5000) with subclass 2 gives 5000 + 1000 * 8 / 10 =
        ' 5800.
        Star1Temp = t2 + (t1 - t2) * (10 - t0) / 10
        ' Mass scales with the square of temperature relative to 5800 and luminosity with the
        ' fourth power of mass, so the 5800 example yields mass 1 and luminosity 1.
        Star1Mass = ((Star1Temp / 5800) ^ 2)
        Star1Lumn = (Star1Mass ^ 4)
        If Star1Mass < 1 Then
            StarSystemAge = StarAgeHScrollBar.Value / 100
        Else
            ' Stars of mass 1 or more scale the slider's age by mass to the power -3, e.g. mass 2
            ' gives 0.125 * Value / 100.
            StarSystemAge = (Star1Mass ^ -3) * StarAgeHScrollBar.Value / 100
        End If

        Star1TempTextBox.Text = Format(Star1Temp, "##,##0")
        Star1MassTextBox.Text = Format(Star1Mass, "##,##0.000")
        ' Luminosities above 1000 drop the decimals so the large value still fits the box.
        If Star1Lumn > 1000 Then
            Star1LumnTextBox.Text = Format(Star1Lumn, "##,##0")
        Else
            Star1LumnTextBox.Text = Format(Star1Lumn, "##,##0.000")
        End If
        StarAgeTextBox.Text = Format(StarSystemAge, "##,##0.000")

        ' Non-positive text resets the field to its default; otherwise the field keeps the value
        ' the scroll handler set. A mass slider at 0 gives " 0", so PlanetMass becomes 1 here.
        If Val(PlanetMassTextBox.Text) <= 0 Then
            PlanetMass = 1
        End If
        If Val(PlanetDensityTextBox.Text) <= 0 Then
            PlanetDensity = 1
        End If
        If Val(PlanetSMATextBox.Text) <= 0 Then
            PlanetOrbit = 1
        End If
        ' Albedo must lie strictly between 0 and 1, otherwise it falls back to 0.15.
        If (Val(PlanetAlbedoTextBox.Text) <= 0) Or (Val(PlanetAlbedoTextBox.Text) >= 1) Then
            PlanetAlbedo = 0.15
        End If

        ' Radius is the cube root of mass over density, and gravity is density times radius, e.g.
        ' mass 8 and density 1 give radius 2 and gravity 2.
        PlanetRadius = (PlanetMass / PlanetDensity) ^ (1 / 3)
        PlanetGravity = PlanetDensity * PlanetRadius
        ' Year is the square root of orbit cubed over star mass, e.g. orbit 4 around mass 1 gives
        ' 8.
        PlanetYear = ((PlanetOrbit ^ 3) / Star1Mass) ^ 0.5
        ' With luminosity 1, albedo 0.15 and orbit 1 this gives 279 * 0.85^0.25, shown as 268 K.
        BaseTemp = 279 * (Star1Lumn ^ 0.25) * (((1 - PlanetAlbedo) * (PlanetOrbit ^ -2)) ^ 0.25)
        ' The mass slider reaches exactly 4 at Value 1000, so "J" starts at that slider position.
        If PlanetMass < 4 Then
            PlanetClass = "T"
        Else
            PlanetClass = "J"
        End If


        ' These writes replace the Str text the scroll handlers set with the formatted values.
        PlanetClassTextBox.Text = PlanetClass
        PlanetMassTextBox.Text = Format(PlanetMass, "##,##0.000")
        PlanetDensityTextBox.Text = Format(PlanetDensity, "##,##0.000")
        PlanetRadiusTextBox.Text = Format(PlanetRadius, "##,##0.000")
        PlanetGravityTextBox.Text = Format(PlanetGravity, "##,##0.000")
        PlanetSMATextBox.Text = Format(PlanetOrbit, "##,##0.000")
        PlanetYearTextBox.Text = Format(PlanetYear, "##,##0.000")
        PlanetAlbedoTextBox.Text = Format(PlanetAlbedo, "0.000")
        PlanetTempTextBox.Text = Format(BaseTemp, "##,##0") + " K"
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Star1ClassComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Star1ClassComboBox.SelectedIndexChanged
        Generate()
    End Sub

    Private Sub Star1NumberComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Star1NumberComboBox.SelectedIndexChanged
        Generate()
    End Sub

    Private Sub PlanetMassHScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PlanetMassHScrollBar.Scroll
        ' The Scroll event fires before the bar's Value changes, so the new position is copied in
        ' before it is read.
        PlanetMassHScrollBar.Value = e.NewValue
        If PlanetMassHScrollBar.Value < 1000 Then
            ' The two pieces meet at Value 1000, where both give 4. Value 500 gives 1, and 1040
            ' gives 4 + 1^2.6 = 5.
            PlanetMass = (PlanetMassHScrollBar.Value / 500) ^ 2
        Else
            PlanetMass = 4 + ((PlanetMassHScrollBar.Value - 1000) / 40) ^ 2.6
        End If

        PlanetMassTextBox.Text = Str(PlanetMass)
        Generate()
    End Sub

    Private Sub PlanetSMAHScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PlanetSMAHScrollBar.Scroll
        PlanetSMAHScrollBar.Value = e.NewValue
        If PlanetSMAHScrollBar.Value < 1000 Then
            PlanetOrbit = (PlanetSMAHScrollBar.Value / 500) ^ 2
        Else
            PlanetOrbit = 4 + ((PlanetSMAHScrollBar.Value - 1000) / 40) ^ 2.6
        End If

        PlanetSMATextBox.Text = Str(PlanetOrbit)
        Generate()
    End Sub

    Private Sub PlanetDensityHScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PlanetDensityHScrollBar.Scroll
        PlanetDensityHScrollBar.Value = e.NewValue
        ' Value 1000 gives density 1.0, and Value 0 gives 0, which Generate then resets to 1
        ' before the division in the radius formula.
        PlanetDensity = PlanetDensityHScrollBar.Value / 1000
        PlanetDensityTextBox.Text = Str(PlanetDensity)
        Generate()
    End Sub

    Private Sub PlanetAlbedoHScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PlanetAlbedoHScrollBar.Scroll
        PlanetAlbedoHScrollBar.Value = e.NewValue
        ' Value 150 gives 0.15, and Generate replaces 0 or anything at or above 1 with 0.15.
        PlanetAlbedo = PlanetAlbedoHScrollBar.Value / 1000
        PlanetAlbedoTextBox.Text = Str(PlanetAlbedo)
        Generate()
    End Sub

    Private Sub StarAgeHScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StarAgeHScrollBar.Scroll
        ' The age is not stored here, because Generate reads StarAgeHScrollBar.Value directly.
        StarAgeHScrollBar.Value = e.NewValue
        Generate()
    End Sub
End Class
