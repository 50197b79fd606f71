Imports Xunit

''' <summary>
''' Each group typed into as a user does; expected values are worked out from the units' own
''' definitions, not from the program's factors.
''' </summary>
Public Class ConversionTests
    ''' <summary>
    ''' Exact unit sizes in SI base units, so each expected value follows from a unit's definition.
    ''' </summary>
    Const Lb As Double = 0.45359237             ' kg
    Const Ft As Double = 0.3048                 ' m
    Const Inch As Double = 0.0254               ' m
    ''' <summary>
    ''' 231 cubic inches, about 0.0037854 m3.
    ''' </summary>
    Const Gal As Double = 231 * Inch * Inch * Inch ' m3
    ''' <summary>
    ''' A pound-force is a pound mass times standard gravity, 9.80665 m/s2.
    ''' </summary>
    Const Lbf As Double = Lb * 9.80665          ' N
    Const Psi As Double = Lbf / (Inch * Inch)   ' Pa
    Const Cal As Double = 4.184                 ' J
    Const Btu As Double = 1055.056              ' J
    ''' <summary>
    ''' The size of one Fahrenheit or Rankine degree in kelvin, used as a divisor for the per-degree
    ''' groups.
    ''' </summary>
    Const DegF As Double = 5 / 9                ' K

    <Fact>
    Public Sub Mass()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtMass, 1, "500")
            ' 500 typed in box 1 gives 0.5 in box 0; box 3 divides by an ounce, a sixteenth of a
            ' pound.
            AssertShows(Form.txtMass, 0.5, 500, 0.5 / Lb, 0.5 / (Lb / 16))
        End Using
    End Sub

    <Fact>
    Public Sub Length()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtLength, 3, "12")
            ' 12 in box 3 is one foot, so box 2 expects exactly 1 and box 1 expects 30.48.
            AssertShows(Form.txtLength, Ft, 100 * Ft, 1, 12)
        End Using
    End Sub

    <Fact>
    Public Sub Density()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtDensity, 3, "6.676")
            ' 6.676 per gallon works out to about 0.8 specific gravity, so the API box is filled,
            ' with about 45.4.
            Dim SG As Double = 6.676 * Lb / Gal / 1000
            AssertShows(Form.txtDensity, SG, 1000 * SG, 1000 * SG * Ft ^ 3 / Lb, 6.676, 141.5 / SG - 131.5)
        End Using
    End Sub

    <Fact>
    Public Sub Temperature()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtTemp, 2, "212")
            ' 212 in box 2 gives 100 in box 0, 373.15 K, and 671.67 in box 3 (373.15 times 9/5).
            AssertShows(Form.txtTemp, 100, 373.15, 212, 671.67)
        End Using
    End Sub

    <Fact>
    Public Sub Velocity()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtVelocity, 1, "36")
            ' 36 in box 1 is 10 in box 0; box 3 is per minute, hence 600 over a foot, and box 4
            ' uses 5280 feet to the mile.
            AssertShows(Form.txtVelocity, 10, 36, 10 / Ft, 600 / Ft, 3600 * 10 / (5280 * Ft))
        End Using
    End Sub

    <Fact>
    Public Sub FlowRate()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtFlowR, 1, "60")
            ' 60 in box 1 gives 1/60 in box 0, the 3600 divisor; boxes 3 and 4 use 2000-pound
            ' units, and box 4 spans 1440 minutes.
            AssertShows(Form.txtFlowR, 1 / 60, 60, 1 / Lb, 60 / (2000 * Lb), 1440 / (2000 * Lb))
            ' Entering in another box checks the same factors in the opposite direction: 1 in box
            ' 2 must give back Lb / 60.
            TypeEnter(Form.txtFlowR, 2, "1")
            AssertShows(Form.txtFlowR, Lb / 60, 60 * Lb, 1, 60 / 2000, 1440 / 2000)
        End Using
    End Sub

    <Fact>
    Public Sub Volume()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtVol, 4, "1")
            ' 1 in box 4 is one gallon: 231 in box 3, and 1/42 in box 5, at 42 gallons to the
            ' barrel.
            AssertShows(Form.txtVol, 1000 * Gal, 1000000 * Gal, Gal / Ft ^ 3, 231, 1, 1 / 42)
        End Using
    End Sub

    <Fact>
    Public Sub Force()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtForce, 1, "1")
            AssertShows(Form.txtForce, Lbf, 1, 100000 * Lbf)
        End Using
    End Sub

    <Fact>
    Public Sub Pressure()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtPress, 4, "1")
            ' 1 in box 4 expects 101.325 in box 0 and 760 in box 3; box 5 divides 101325 Pa by
            ' 2989.07.
            AssertShows(Form.txtPress, 101.325, 1.01325, 101325 / Psi, 760, 1, 101325 / 2989.07)
        End Using
    End Sub

    <Fact>
    Public Sub HeatTransferCoefficient()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtHTC, 4, "1")
            ' W is one Btu per hour, square foot and Fahrenheit degree expressed per second,
            ' square metre and kelvin.
            Dim W As Double = Btu / 3600 / (Ft * Ft) / DegF ' W/m2*K
            AssertShows(Form.txtHTC, W / 1000, W / (Cal / 0.0001), W / (1000 * Cal / 3600), 1 / 3600, 1)
        End Using
    End Sub

    <Fact>
    Public Sub Viscosity()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtViscosity, 0, "1000")
            ' 1000 in box 0 must read 1 in box 1; boxes 2 and 3 divide by a psi and by a pound per
            ' foot.
            AssertShows(Form.txtViscosity, 1000, 1, 1 / Psi, Ft / Lb)
        End Using
    End Sub

    <Fact>
    Public Sub Energy()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtEnergy, 2, "1")
            AssertShows(Form.txtEnergy, Btu / 1000, Btu / 1000 / Cal, 1, Btu / (Lbf * Ft))
        End Using
    End Sub

    <Fact>
    Public Sub Stress()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtStress, 1, "1000")
            Dim Pa As Double = 1000 * Psi
            ' 1000 in box 1 is taken as 1000 psi; box 3 uses a 2000-pound-force unit.
            AssertShows(Form.txtStress, Pa / 1000000, 1000, Pa * Ft * Ft / Lbf, Pa * Ft * Ft / (2000 * Lbf))
        End Using
    End Sub

    <Fact>
    Public Sub ThermalConductivity()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtTCC, 3, "1")
            Dim W As Double = Btu / 3600 / Ft / DegF ' W/m*K
            AssertShows(Form.txtTCC, W, W / (Cal / 0.01), W / (Cal / 3600 / 0.01), 1)
        End Using
    End Sub

    <Fact>
    Public Sub Power()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtPower, 1, "1")
            Dim W As Double = 550 * Lbf * Ft
            ' 1 in box 1 is 550 foot-pounds-force per second, so box 4 expects 33000, sixty times
            ' that.
            AssertShows(Form.txtPower, W / 1000, 1, W * 3600 / Btu, W * 60 / Btu, 33000, W * 3600 / (1000 * Cal))
        End Using
    End Sub

    <Fact>
    Public Sub Concentration()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtConc, 1, "1")
            ' 1 in box 1 expects one pound per cubic foot in box 0 and a gallon's share of a cubic
            ' foot in box 2.
            AssertShows(Form.txtConc, Lb / Ft ^ 3, 1, Gal / Ft ^ 3)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayRules()
        Using Form As frmConvMain = ShownForm()
            ' 1234.5 is below 10000, so box 0 gets two decimals; box 1, at 1234500, is at or above
            ' 100000 and gets none.
            TypeEnter(Form.txtMass, 0, "1234.5")
            Assert.Equal("1234.50", Form.txtMass(0).Text)
            Assert.Equal("1234500", Form.txtMass(1).Text)
            TypeEnter(Form.txtMass, 1, "250")
            Assert.Equal("0.250000", Form.txtMass(0).Text)
            Assert.Equal("250.000", Form.txtMass(1).Text)
            Assert.True(Form.txtMass(1).Font.Bold)
            Assert.False(Form.txtMass(0).Font.Bold)
            ' 10000000 reaches the upper limit, so even the typed box shows dashes while box 0, at
            ' 10000, keeps one decimal.
            TypeEnter(Form.txtMass, 1, "10000000")
            Assert.Equal("------", Form.txtMass(1).Text)
            Assert.Equal("10000.0", Form.txtMass(0).Text)
            ' Zero falls below 0.000001 and a negative entry does too, so every box shows dashes.
            TypeEnter(Form.txtMass, 0, "0")
            Assert.All({0, 1, 2, 3}, Sub(Index) Assert.Equal("------", Form.txtMass(Index).Text))
            TypeEnter(Form.txtMass, 2, "-5")
            Assert.All({0, 1, 2, 3}, Sub(Index) Assert.Equal("------", Form.txtMass(Index).Text))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxClearsGroupAndTextIsRefused()
        Using Form As frmConvMain = ShownForm()
            TypeEnter(Form.txtVelocity, 0, "5")
            ' An empty box on Enter blanks all five boxes and clears the bold left by the earlier
            ' entry.
            TypeEnter(Form.txtVelocity, 2, "")
            Assert.All({0, 1, 2, 3, 4}, Sub(Index) Assert.Equal("", Form.txtVelocity(Index).Text))
            Assert.False(Form.txtVelocity(0).Font.Bold)
            TypeEnter(Form.txtMass, 0, "5")
            ' None of these is numeric, so the earlier result and its bold must stay as they were.
            For Each Entry As String In {"fast", "-", "  "}
                TypeEnter(Form.txtMass, 1, Entry)
                Assert.Equal("5.00000", Form.txtMass(0).Text)
                Assert.True(Form.txtMass(0).Font.Bold)
            Next
            ' This loop asserts nothing; it passes only if no group's handler raises an error on
            ' text that is not a number.
            For Each Group In {Form.txtMass, Form.txtLength, Form.txtDensity, Form.txtTemp,
                    Form.txtVelocity, Form.txtFlowR, Form.txtVol, Form.txtForce, Form.txtPress, Form.txtHTC,
                    Form.txtViscosity, Form.txtEnergy, Form.txtStress, Form.txtTCC, Form.txtPower, Form.txtConc}
                TypeEnter(Group, 0, "fast")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DensityApiBox()
        Using Form As frmConvMain = ShownForm()
            ' 141.5 / (45.375 + 131.5) is exactly 0.8, and the API box shows the entry again.
            TypeEnter(Form.txtDensity, 4, "45.375")
            AssertShows(Form.txtDensity, 0.8, 800, 800 * Ft ^ 3 / Lb, 0.8 * Gal * 1000 / Lb, 45.375)
            TypeEnter(Form.txtDensity, 0, "1.2")
            Assert.Equal("-----", Form.txtDensity(4).Text)
            ' 1.2 lies above 1 and 0.6 below 0.61123, so both leave dashes in the API box.
            TypeEnter(Form.txtDensity, 0, "0.6")
            Assert.Equal("-----", Form.txtDensity(4).Text)
            ' A specific gravity of exactly 1 is inside the range and gives API 10.0.
            TypeEnter(Form.txtDensity, 0, "1")
            Assert.Equal("10.0", Form.txtDensity(4).Text)
        End Using
    End Sub

    <Fact>
    Public Sub TemperatureShowsNegatives()
        Using Form As frmConvMain = ShownForm()
            ' -40 is the same in both scales, and temperatures skip the range check, so negatives
            ' are shown instead of dashes.
            TypeEnter(Form.txtTemp, 0, "-40")
            Assert.Equal("-40.000", Form.txtTemp(0).Text)
            Assert.Equal("-40.000", Form.txtTemp(2).Text)
            AssertShows(Form.txtTemp, -40, 233.15, -40, 419.67)
        End Using
    End Sub
End Class
