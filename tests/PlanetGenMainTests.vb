''' <summary>
''' Drives PlanetGenMain as a user does: combos through SelectedIndex, sliders through their Value
''' and Scroll event, so the form's own Handles clauses and Generate run.
''' </summary>
<TestFixture>
Public Class PlanetGenMainTests
    Private Form As PlanetGenMain

    <SetUp>
    Public Sub SetUp()
        ' The assertions expect comma thousands separators and a period decimal, as in "5,800" and
        ' "1.000"; fixing the thread culture to invariant keeps them from depending on the
        ' machine's regional settings.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        ' A fresh form per test keeps combo, slider and text box state from leaking between tests.
        Form = New PlanetGenMain()
    End Sub

    <TearDown>
    Public Sub TearDown()
        Form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' The True argument searches nested containers too; if no control has the name, indexing
        ' the empty result throws and the test fails there.
        Return Form.Controls.Find(name, True)(0)
    End Function

    Private Function Box(ByVal name As String) As String
        Return Find(name).Text
    End Function

    ''' <summary>
    ''' The class is set before the subclass, and each SelectedIndex assignment raises
    ''' SelectedIndexChanged, so the form's handlers recompute after each one.
    ''' </summary>
    Private Sub Pick(ByVal starClass As Integer, ByVal subclass As Integer)
        CType(Find("Star1ClassComboBox"), ComboBox).SelectedIndex = starClass
        CType(Find("Star1NumberComboBox"), ComboBox).SelectedIndex = subclass
    End Sub

    Private Sub Slide(ByVal name As String, ByVal value As Integer)
        Dim bar As ScrollBar = CType(Find(name), ScrollBar)
        bar.Value = value
        ' Setting Value alone does not raise Scroll, and OnScroll is protected, so reflection
        ' calls it with a ThumbPosition event to mimic a user releasing the thumb.
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(bar, New Object() {New ScrollEventArgs(ScrollEventType.ThumbPosition, value)})
    End Sub

    <Test>
    Public Sub StarClassAndSubclassSetTemperatureMassAndLuminosity()
        Pick(4, 2)
        Assert.AreEqual("5,800", Box("Star1TempTextBox"))
        Assert.AreEqual("1.000", Box("Star1MassTextBox"))
        Assert.AreEqual("1.000", Box("Star1LumnTextBox"))

        ' Index 0,0 is the other end of the range: the same boxes now hold very large values,
        ' which also exercises the thousands separators.
        Pick(0, 0)
        Assert.AreEqual("75,000", Box("Star1TempTextBox"))
        Assert.AreEqual("167.212", Box("Star1MassTextBox"))
        Assert.AreEqual("781,746,884", Box("Star1LumnTextBox"))
    End Sub

    <Test>
    Public Sub StarAgeFollowsSliderAndShrinksWithMass()
        Pick(6, 0)
        Slide("StarAgeHScrollBar", 500)
        Assert.AreEqual("5.000", Box("StarAgeTextBox"))

        Pick(3, 0)
        ' In the expected values, the heavier star from Pick(3, 0) shows a lower age at slider 800
        ' than the 5.000 seen at slider 500 with Pick(6, 0).
        Slide("StarAgeHScrollBar", 800)
        Assert.AreEqual("1.672", Box("Star1MassTextBox"))
        Assert.AreEqual("1.711", Box("StarAgeTextBox"))
    End Sub

    <Test>
    Public Sub PlanetMassSliderSetsMassClassRadiusAndGravity()
        Pick(4, 2)
        Slide("PlanetDensityHScrollBar", 1000)
        ' Slider 999 against 1000 brackets the point where the expected class changes from T to J.
        Slide("PlanetMassHScrollBar", 999)
        Assert.AreEqual("3.992", Box("PlanetMassTextBox"))
        Assert.AreEqual("T", Box("PlanetClassTextBox"))

        Slide("PlanetMassHScrollBar", 1000)
        Assert.AreEqual("4.000", Box("PlanetMassTextBox"))
        Assert.AreEqual("J", Box("PlanetClassTextBox"))
        Assert.AreEqual("1.587", Box("PlanetRadiusTextBox"))
        ' With density 1 and mass 4, the expected radius 1.587 equals the cube root of 4, and
        ' gravity equals density times radius.
        Assert.AreEqual("1.587", Box("PlanetGravityTextBox"))

        Slide("PlanetMassHScrollBar", 1400)
        Assert.AreEqual("402.107", Box("PlanetMassTextBox"))
    End Sub

    <Test>
    Public Sub PlanetDensitySliderSetsDensityRadiusAndGravity()
        Pick(4, 2)
        Slide("PlanetMassHScrollBar", 500)
        Slide("PlanetDensityHScrollBar", 500)
        Assert.AreEqual("0.500", Box("PlanetDensityTextBox"))
        ' The same relation holds here: 1.260 is the cube root of 1 over 0.5, and 0.630 is 0.5
        ' times 1.260.
        Assert.AreEqual("1.260", Box("PlanetRadiusTextBox"))
        Assert.AreEqual("0.630", Box("PlanetGravityTextBox"))
    End Sub

    <Test>
    Public Sub SemiMajorAxisSliderSetsOrbitAndYear()
        Pick(4, 2)
        Slide("PlanetSMAHScrollBar", 1000)
        ' An axis of 4.000 with year 8.000 matches year as the axis to the power 1.5.
        Assert.AreEqual("4.000", Box("PlanetSMATextBox"))
        Assert.AreEqual("8.000", Box("PlanetYearTextBox"))
    End Sub

    <Test>
    Public Sub AlbedoSliderSetsAlbedoAndTemperature()
        Pick(4, 2)
        Slide("PlanetSMAHScrollBar", 500)
        Slide("PlanetAlbedoHScrollBar", 500)
        Assert.AreEqual("0.500", Box("PlanetAlbedoTextBox"))
        Assert.AreEqual("235 K", Box("PlanetTempTextBox"))

        Slide("PlanetAlbedoHScrollBar", 150)
        Assert.AreEqual("0.150", Box("PlanetAlbedoTextBox"))
        ' 268 K is about 235 K times the fourth root of 0.85 over 0.5.
        Assert.AreEqual("268 K", Box("PlanetTempTextBox"))
    End Sub

    <Test>
    Public Sub EmptyOrOutOfRangeBoxesFallBackAndShowIt()
        Pick(4, 2)
        Slide("PlanetMassHScrollBar", 250)
        Slide("PlanetDensityHScrollBar", 500)
        Slide("PlanetSMAHScrollBar", 250)
        Slide("PlanetAlbedoHScrollBar", 500)
        ' Each box gets input the test expects to be replaced: empty mass, zero density, negative
        ' axis, albedo of 1.
        Find("PlanetMassTextBox").Text = ""
        Find("PlanetDensityTextBox").Text = "0"
        Find("PlanetSMATextBox").Text = "-2"
        Find("PlanetAlbedoTextBox").Text = "1"

        ' Moving an unrelated slider triggers a regeneration that reads the edited boxes and
        ' writes the fallback values back into them.
        Slide("StarAgeHScrollBar", 500)
        Assert.AreEqual("1.000", Box("PlanetMassTextBox"))
        Assert.AreEqual("1.000", Box("PlanetDensityTextBox"))
        Assert.AreEqual("1.000", Box("PlanetSMATextBox"))
        Assert.AreEqual("0.150", Box("PlanetAlbedoTextBox"))
        Assert.AreEqual("1.000", Box("PlanetRadiusTextBox"))
        Assert.AreEqual("1.000", Box("PlanetYearTextBox"))
        Assert.AreEqual("268 K", Box("PlanetTempTextBox"))
    End Sub

    <Test>
    Public Sub BinaryStarCheckboxShowsAndHidesTheCompanion()
        Dim companion As String() = {"Star2TypeLabel", "Star2TypeTextBox", "Star2MassLabel", "Star2MassTextBox",
            "Star2TempLabel", "Star2TempTextBox", "Star2LumnLabel", "Star2LumnTextBox", "SepLabel", "SepTextBox",
            "StarOrbitalParametersButton"}
        ' The form is shown because Visible reads false for controls on a form that is not
        ' displayed, whatever their own setting.
        Form.Show()
        ' Setting Checked raises CheckedChanged, which is where the companion controls are
        ' expected to toggle.
        CType(Find("BinaryCheckBox"), CheckBox).Checked = True
        For Each name As String In companion
            Assert.IsTrue(Find(name).Visible, name)
        Next

        CType(Find("BinaryCheckBox"), CheckBox).Checked = False
        For Each name As String In companion
            Assert.IsFalse(Find(name).Visible, name)
        Next
    End Sub
End Class
