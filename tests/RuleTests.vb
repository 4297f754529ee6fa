' Tests of the rules the jobs rest on: VolumeCalculation's caps, unit factors and conversion pairs,
' and Form1's input rule, error messages and picture bands.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class RuleTests

    <Test>
    Public Sub LiquidHeightIsCappedAtTheTank()
        ' A liquid height of 1500 exceeds the 1000 limit of each shape: the diameter for
        ' horizontal, the height for vertical and rectangular. Each calculation must lower
        ' LiquidHeight to 1000 and report the tank as fully full.
        Dim horizontal As New VolumeCalculation With {.Diameter = 1000, .Length = 1000, .LiquidHeight = 1500}
        horizontal.CalculateHorizontalCylindricalTank()
        Dim vertical As New VolumeCalculation With {.Diameter = 1000, .Height = 1000, .LiquidHeight = 1500}
        vertical.CalculateVerticalCylindricalTank()
        Dim rectangular As New VolumeCalculation With {.Length = 1000, .Width = 1000, .Height = 1000, .LiquidHeight = 1500}
        rectangular.CalculateRectangularTank()
        For Each tank In {horizontal, vertical, rectangular}
            Assert.That(tank.LiquidHeight, [Is].EqualTo(1000))
            Assert.That(tank.PercentageFull, [Is].EqualTo(1))
            Assert.That(tank.RemainingLitre, [Is].EqualTo(tank.CapacityLitre))
        Next
    End Sub

    <Test>
    Public Sub ATankRecalculatedEmptyReportsNoLiquid()
        For Each unit In {VolumeCalculation.Measurements.Millimeters, VolumeCalculation.Measurements.Inches}
            Dim tank As New VolumeCalculation With {.Diameter = 1000, .Height = 1000, .LiquidHeight = 500, .Measurement = unit}
            tank.CalculateVerticalCylindricalTank()
            ' The second calculation on the same object, now empty, must set every remaining
            ' figure and the fill fraction to 0 rather than keep the half-full values. This is
            ' checked in both measurement units.
            tank.LiquidHeight = 0
            tank.CalculateVerticalCylindricalTank()
            Assert.That({tank.RemainingLitre, tank.RemainingMeter, tank.RemainingGallonUK, tank.RemainingGallonUS, tank.RemainingBBL, tank.RemainingCuft, tank.PercentageFull},
                        [Is].All.EqualTo(0), unit.ToString)
        Next
    End Sub

    <Test>
    Public Sub MillimetersAndInchesTakeTheirOwnFactors()
        ' Worked example: a 1 m cube is 1 m³, so the expected figures are 1000 litres, 220 UK
        ' gallons, 264 US gallons, 6.3 barrels and 35 cubic feet.
        Dim metric As New VolumeCalculation With {.Length = 1000, .Width = 1000, .Height = 1000, .LiquidHeight = 1000}
        metric.CalculateRectangularTank()
        Assert.That({metric.CapacityLitre, metric.CapacityMeter, metric.CapacityGallonUK, metric.CapacityGallonUS, metric.CapacityBBL, metric.CapacityCuft},
                    [Is].EqualTo({1000, 1.0, 220, 264, 6.3, 35}))
        ' A 100 inch cube is 1,000,000 cubic inches, about 16387 litres, so inches must use their
        ' own factor rather than the millimetre one.
        Dim imperial As New VolumeCalculation With {.Length = 100, .Width = 100, .Height = 100, .LiquidHeight = 100,
                                                    .Measurement = VolumeCalculation.Measurements.Inches}
        imperial.CalculateRectangularTank()
        Assert.That({imperial.RemainingLitre, imperial.RemainingMeter, imperial.RemainingGallonUK, imperial.RemainingGallonUS, imperial.RemainingBBL, imperial.RemainingCuft},
                    [Is].EqualTo({16387, 16.4, 3604, 4329, 103, 578}))
    End Sub

    <Test>
    Public Sub EveryConversionPairUndoesItsReverse()
        Dim calc As New VolumeCalculation
        Dim units = [Enum].GetValues(GetType(VolumeCalculation.UnitTypes)).Cast(Of VolumeCalculation.UnitTypes)()
        For Each source In units
            ' Converting to the same unit must return the value unchanged.
            Assert.That(calc.ConvertVolume(7, source, source), [Is].EqualTo(7))
            For Each target In units
                Dim there As Double = calc.ConvertVolume(1, source, target)
                ' For every pair, the forward factor times the reverse factor must come within
                ' 0.001 of 1.
                Assert.That(there * calc.ConvertVolume(1, target, source), [Is].EqualTo(1).Within(0.001), source & " " & target)
            Next
        Next
        ' An enum value outside UnitTypes converts to 0 rather than raising an error.
        Assert.That(calc.ConvertVolume(7, CType(99, VolumeCalculation.UnitTypes), VolumeCalculation.UnitTypes.Litres), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub OnlyDigitsPassTheInputRule()
        Using form As Form1 = OpenForm()
            ClickMenu(form.btnVolConvert)
            form.lstConvertFrom.SelectedIndex = 0
            form.lstConvertTo.SelectedIndex = 1
            ' An empty string, a decimal, a minus sign and a leading space all fail, which shows
            ' that only plain digits pass.
            For Each entry In {"", "12.5", "-3", " 12"}
                form.txtInputVolume.Text = entry
                StringAssert.Contains("invalid VOLUME", MessageBoxTextDuring(Sub() form.btnConvertCalculate.PerformClick()), "'" & entry & "'")
            Next
            form.txtInputVolume.Text = "120"
            ' An empty answer means no message box appeared. A result of 0.1 is 120 converted from
            ' entry 0 to entry 1 and shown with one decimal.
            Assert.That(MessageBoxTextDuring(Sub() form.btnConvertCalculate.PerformClick()), [Is].Empty)
            Assert.That(form.lblConvertResult.Text, [Is].EqualTo("0.1"))
        End Using
    End Sub

    <Test>
    Public Sub TheFirstRejectedFieldIsNamedInTheMessage()
        Using form As Form1 = OpenForm()
            ClickMenu(form.btnRectTank)
            Dim fields As New Dictionary(Of TextBox, String) From {
                {form.txtRectLength, "LENGTH"}, {form.txtRectWidth, "WIDTH"}, {form.txtRectHeight, "HEIGHT"}, {form.txtRectLiquidHeight, "LIQUID VOLUME"}}
            ' Each pass makes only one field invalid and sets the others to "10", so the name in
            ' the message must belong to that field. The trailing period keeps one name from
            ' matching as a prefix of a longer one.
            For Each field In fields
                For Each box In fields.Keys
                    box.Text = If(box Is field.Key, "x", "10")
                Next
                StringAssert.Contains("invalid " & field.Value & ".", MessageBoxTextDuring(Sub() form.btnRectCalculate.PerformClick()))
            Next
            ClickMenu(form.btnVertTank)
            ' DIAMETER is named because it is the first vertical field checked.
            form.txtVertDiameter.Text = ""
            StringAssert.Contains("invalid DIAMETER.", MessageBoxTextDuring(Sub() form.btnVertCalculate.PerformClick()))
        End Using
    End Sub

    <Test>
    Public Sub FillFractionPicksThePictureBand()
        Using form As Form1 = OpenForm()
            ClickMenu(form.btnVertTank)
            form.txtVertDiameter.Text = "1000"
            ' With a height of 100, the liquid height equals the percentage full. The dictionary
            ' pairs each band edge with its picture: 0 empty, 1 to 34 quarter, 35 to 64 half, 65
            ' to 89 three-quarter, and 90 or more full.
            form.txtVertHeight.Text = "100"
            Dim bands As New Dictionary(Of String, Bitmap) From {
                {"0", My.Resources.vertTankEmpty}, {"1", My.Resources.vertTankQuart}, {"34", My.Resources.vertTankQuart},
                {"35", My.Resources.vertTankHalf}, {"64", My.Resources.vertTankHalf}, {"65", My.Resources.vertTankThreeQuart},
                {"89", My.Resources.vertTankThreeQuart}, {"90", My.Resources.vertTankFull}}
            For Each band In bands
                form.txtVertLiquidHeight.Text = band.Key
                form.btnVertCalculate.PerformClick()
                Assert.That(form.imgVertTank.BackgroundImage.Size, [Is].EqualTo(band.Value.Size), band.Key)
            Next
        End Using
    End Sub

End Class
