' Turns tank dimensions into a full capacity and a current liquid volume, then gives both in six
' volume units along with the fill fraction. A caller sets the public dimension fields and
' Measurement, then calls one of the three shape methods. Each shape method works out both volumes
' in cubic millimetres or cubic inches and passes them to the private Calculate, which scales them
' into the backing fields read through the rounded properties. Results stay in those fields until
' a later calculation overwrites them. ConvertVolume stands apart, converting a single figure
' between any two UnitTypes.
Imports System.Math

Public Class VolumeCalculation

    ''' <summary>
    ''' Sets the unit of every dimension field and, through it, which set of factors Calculate
    ''' applies, so all dimensions must be given in the same unit.
    ''' </summary>
    Public Enum Measurements
        Millimeters
        Inches
    End Enum

    ''' <summary>
    ''' The units ConvertVolume accepts on either side of a conversion; the tank calculations do not
    ''' use them.
    ''' </summary>
    Public Enum UnitTypes
        Litres
        MetersCubed
        GallonsUK
        GallonsUS
        BBL
        Cuft
    End Enum


    ''' <summary>
    ''' Length is used by the horizontal and rectangular tanks, Width only by the rectangular one,
    ''' Height by the vertical and rectangular ones, and Diameter by both cylinders.
    ''' </summary>
    Public Length As Double = 0
    Public Width As Double = 0
    Public Height As Double = 0
    ''' <summary>
    ''' Each cylinder method overwrites Radius from Diameter, so a value set here beforehand is not
    ''' used.
    ''' </summary>
    Public Radius As Double = 0
    Public Diameter As Double = 0
    Public Measurement As Measurements = Measurements.Millimeters
    ''' <summary>
    ''' Depth of liquid from the tank bottom; the shape methods clamp it to the tank's height or
    ''' diameter and store the clamped value back in this field.
    ''' </summary>
    Public LiquidHeight As Double = 0

    ''' <summary>
    ''' Capacity in each unit, written only by Calculate.
    ''' </summary>
    Private _CapacityLitre As Double = 0
    Private _CapacityMeter As Double = 0
    Private _CapacityGallonUK As Double = 0
    Private _CapacityGallonUS As Double = 0
    Private _CapacityBBL As Double = 0
    Private _CapacityCuft As Double = 0


    ''' <summary>
    ''' Each getter rounds with FormatNumber to the given number of decimals and turns the formatted
    ''' text back into a Double, so callers see rounded figures while the backing field keeps full
    ''' precision.
    ''' </summary>
    Public ReadOnly Property CapacityLitre() As Double
        Get
            Return FormatNumber(_CapacityLitre, 0)
        End Get
    End Property
    Public ReadOnly Property CapacityMeter() As Double
        Get
            Return FormatNumber(_CapacityMeter, 1)
        End Get
    End Property
    Public ReadOnly Property CapacityGallonUK() As Double
        Get
            Return FormatNumber(_CapacityGallonUK, 0)
        End Get
    End Property
    Public ReadOnly Property CapacityGallonUS() As Double
        Get
            Return FormatNumber(_CapacityGallonUS, 0)
        End Get
    End Property
    Public ReadOnly Property CapacityBBL() As Double
        Get
            Return FormatNumber(_CapacityBBL, 1)
        End Get
    End Property
    Public ReadOnly Property CapacityCuft() As Double
        Get
            Return FormatNumber(_CapacityCuft, 0)
        End Get
    End Property

    ''' <summary>
    ''' Liquid volume in each unit, mirroring the capacity fields and filled in the same Calculate
    ''' pass.
    ''' </summary>
    Private _RemainingLitre As Double = 0
    Private _RemainingMeter As Double = 0
    Private _RemainingGallonUK As Double = 0
    Private _RemainingGallonUS As Double = 0
    Private _RemainingBBL As Double = 0
    Private _RemainingCuft As Double = 0

    Public ReadOnly Property RemainingLitre() As Double
        Get
            Return FormatNumber(_RemainingLitre, 0)
        End Get
    End Property
    Public ReadOnly Property RemainingMeter() As Double
        Get
            Return FormatNumber(_RemainingMeter, 1)
        End Get
    End Property
    Public ReadOnly Property RemainingGallonUK() As Double
        Get
            Return FormatNumber(_RemainingGallonUK, 0)
        End Get
    End Property
    Public ReadOnly Property RemainingGallonUS() As Double
        Get
            Return FormatNumber(_RemainingGallonUS, 0)
        End Get
    End Property
    Public ReadOnly Property RemainingBBL() As Double
        Get
            Return FormatNumber(_RemainingBBL, 1)
        End Get
    End Property
    Public ReadOnly Property RemainingCuft() As Double
        Get
            Return FormatNumber(_RemainingCuft, 0)
        End Get
    End Property


    ''' <summary>
    ''' Liquid volume divided by tank volume, a fraction from 0 to 1 rather than a figure out of
    ''' 100, rounded to two decimals, so a half-full tank reads 0.5.
    ''' </summary>
    Private _PercentageFull As Double = 0
    Public ReadOnly Property PercentageFull() As Double
        Get
            Return FormatNumber(_PercentageFull, 2)
        End Get
    End Property


    ''' <summary>
    ''' A cylinder lying on its side: the liquid fills a circular segment of the end face, and that
    ''' segment area times the length gives the liquid volume.
    ''' </summary>
    Public Sub CalculateHorizontalCylindricalTank()

        ' Keeps (r - h)/r within the range Acos accepts; at LiquidHeight = Diameter the argument
        ' is -1, Acos gives π and the square-root term is 0, so the liquid volume equals the full
        ' π r² L.
        If LiquidHeight > Diameter Then LiquidHeight = Diameter

        Dim TankVolume As Double
        Dim LiquidVolume As Double

        ' Example: Diameter 2000 mm, Length 1000 mm and LiquidHeight 1000 mm give r = 1000 and
        ' Acos(0) = π/2 with a zero second term. The liquid is then 1.5708e9 mm³, about 1571
        ' litres, against a tank of 3.1416e9 mm³, so the tank is half full.
        Radius = Diameter / 2

        'If the entire tank is full, the volume is π·r² h

        TankVolume = Length * PI * (Radius * Radius)

        'If the tank is entirely empty the volume is zero

        'If the tank is partially full, volume is 
        'h r2 cos-1 ((r-hl)/r) - (r-hl) sqrt(2•(r hl) - hl2)

        LiquidVolume = ((Radius ^ 2) * Acos((Radius - LiquidHeight) / Radius) _
                         - (Radius - LiquidHeight) * Sqrt(2 * (Radius * LiquidHeight) - LiquidHeight ^ 2) _
                        ) * Length

        If IsNumeric(LiquidVolume) = False Then LiquidVolume = 0

        ' Both volumes are still in cubic millimetres or cubic inches here; Calculate does the
        ' unit scaling.
        Calculate(TankVolume, LiquidVolume)

    End Sub

    ''' <summary>
    ''' An upright cylinder holds liquid as a shorter cylinder of the same radius, so the two
    ''' volumes differ only in height. Example: Diameter 1000, Height 2000 and LiquidHeight 500 mm
    ''' give 1.5708e9 and 3.927e8 mm³, about 1571 and 393 litres, a fill fraction of 0.25.
    ''' </summary>
    Public Sub CalculateVerticalCylindricalTank()


        ' Caps the depth at the tank height so the liquid volume cannot exceed the capacity.
        If LiquidHeight > Height Then LiquidHeight = Height

        Dim TankVolume As Double
        Dim LiquidVolume As Double

        Radius = Diameter / 2

        'If the entire tank is full, the volume is π·r² h

        TankVolume = Height * PI * (Radius * Radius)

        'If the tank is entirely empty the volume is zero

        'If the tank is partially full, volume is h*pi*r2 

        LiquidVolume = LiquidHeight * PI * (Radius * Radius)

        If IsNumeric(LiquidVolume) = False Then LiquidVolume = 0

        Calculate(TankVolume, LiquidVolume)

    End Sub

    ''' <summary>
    ''' A box tank has a flat liquid surface, so the liquid volume is floor area times depth.
    ''' Example: 1000 × 500 × 800 mm with 200 mm of liquid gives 4e8 and 1e8 mm³, that is 400 and
    ''' 100 litres.
    ''' </summary>
    Public Sub CalculateRectangularTank()

        If LiquidHeight > Height Then LiquidHeight = Height

        Dim TankVolume As Double
        Dim LiquidVolume As Double

        'Rectangular volume = Length x Width x Height

        'If the entire tank is full, the volume is Length * Width * Height

        TankVolume = Length * Width * Height

        'If the tank is entirely empty the volume is zero

        'If the tank is partially full, volume is Length x Width x LiquidHeight

        LiquidVolume = Length * Width * LiquidHeight

        If IsNumeric(LiquidVolume) = False Then LiquidVolume = 0

        Calculate(TankVolume, LiquidVolume)

    End Sub

    ''' <summary>
    ''' Looks up a fixed factor for the from/to pair and multiplies by it; same-unit pairs return
    ''' the input unchanged. Example: 10 litres to GallonsUS returns 10 × 0.264172 = 2.64172. The
    ''' method neither reads nor changes any tank field.
    ''' </summary>
    Public Function ConvertVolume(ByVal inputVolume As Double, ByVal convertFrom As UnitTypes, ByVal convertTo As UnitTypes) As Double

        Select Case convertFrom
            Case UnitTypes.Litres

                Select Case convertTo
                    Case UnitTypes.Litres : Return inputVolume
                    Case UnitTypes.MetersCubed : Return inputVolume * 0.001
                    Case UnitTypes.GallonsUK : Return inputVolume * 0.219969
                    Case UnitTypes.GallonsUS : Return (inputVolume * 0.264172)
                    Case UnitTypes.BBL : Return inputVolume * 0.006289
                    Case UnitTypes.Cuft : Return inputVolume * 0.035314
                End Select

            Case UnitTypes.MetersCubed

                Select Case convertTo
                    Case UnitTypes.Litres : Return inputVolume * 1000
                    Case UnitTypes.MetersCubed : Return inputVolume
                    Case UnitTypes.GallonsUK : Return inputVolume * 219.969
                    Case UnitTypes.GallonsUS : Return (inputVolume * 264.172)
                    Case UnitTypes.BBL : Return inputVolume * 6.28981
                    Case UnitTypes.Cuft : Return inputVolume * 35.3146
                End Select

            Case UnitTypes.GallonsUK

                Select Case convertTo
                    Case UnitTypes.Litres : Return inputVolume * 4.54609
                    Case UnitTypes.MetersCubed : Return inputVolume * 0.004546
                    Case UnitTypes.GallonsUK : Return inputVolume
                    Case UnitTypes.GallonsUS : Return (inputVolume * 1.20094)
                    Case UnitTypes.BBL : Return inputVolume * 0.028594
                    Case UnitTypes.Cuft : Return inputVolume * 0.160543
                End Select

            Case UnitTypes.GallonsUS

                Select Case convertTo
                    Case UnitTypes.Litres : Return inputVolume * 3.78541
                    Case UnitTypes.MetersCubed : Return inputVolume * 0.003785
                    Case UnitTypes.GallonsUK : Return inputVolume * 0.832674
                    Case UnitTypes.GallonsUS : Return inputVolume
                    Case UnitTypes.BBL : Return inputVolume * 0.023809
                    Case UnitTypes.Cuft : Return inputVolume * 0.13368
                End Select

            Case UnitTypes.BBL

                Select Case convertTo
                    Case UnitTypes.Litres : Return inputVolume * 158.987
                    Case UnitTypes.MetersCubed : Return inputVolume * 0.158987
                    Case UnitTypes.GallonsUK : Return inputVolume * 34.9723
                    Case UnitTypes.GallonsUS : Return inputVolume * 42
                    Case UnitTypes.BBL : Return inputVolume
                    Case UnitTypes.Cuft : Return inputVolume * 5.61458
                End Select

            Case UnitTypes.Cuft

                Select Case convertTo
                    Case UnitTypes.Litres : Return inputVolume * 28.3168
                    Case UnitTypes.MetersCubed : Return inputVolume * 0.028316
                    Case UnitTypes.GallonsUK : Return inputVolume * 6.22883
                    Case UnitTypes.GallonsUS : Return inputVolume * 7.48051
                    Case UnitTypes.BBL : Return inputVolume * 0.178107
                    Case UnitTypes.Cuft : Return inputVolume
                End Select

        End Select

        ' Reached only when convertFrom or convertTo is a value outside the declared UnitTypes
        ' members.
        Return 0
    End Function

    ''' <summary>
    ''' Scales the raw cubic volumes from the shape methods into each output unit, choosing the
    ''' factor set by Measurement because cubic millimetres and cubic inches need different scaling.
    ''' </summary>
    Private Sub Calculate(ByVal Tankvolume As Double, ByVal LiquidVolume As Double)

        Select Case Measurement
            Case Measurements.Millimeters

                ' Capacity fields are written only for a positive volume, so a zero volume leaves
                ' the figures from the previous calculation in place; the liquid fields below are
                ' written for a zero volume too, so an emptied tank reports no liquid.
                If Tankvolume > 0 Then
                    ' One litre is 1e6 mm³ and one cubic metre is 1e9 mm³, so 3.1416e9 mm³ becomes
                    ' 3141.6 litres and 3.14 m³.
                    _CapacityLitre = (Tankvolume * 0.000001)
                    _CapacityMeter = (Tankvolume * 0.000000001)
                    _CapacityGallonUK = (Tankvolume * 0.0000002199692)
                    _CapacityGallonUS = (Tankvolume * 0.00000026417205235815)
                    _CapacityBBL = (Tankvolume * 0.00000000628981)
                    _CapacityCuft = (Tankvolume * 0.00000003531466)
                End If

                If LiquidVolume >= 0 Then
                    _RemainingLitre = (LiquidVolume * 0.000001)
                    _RemainingMeter = (LiquidVolume * 0.000000001)
                    _RemainingGallonUK = (LiquidVolume * 0.0000002199692)
                    _RemainingGallonUS = (LiquidVolume * 0.00000026417205235815)
                    _RemainingBBL = (LiquidVolume * 0.00000000628981)
                    _RemainingCuft = (LiquidVolume * 0.00000003531466)
                End If


            Case Measurements.Inches

                If Tankvolume > 0 Then

                    ' One cubic inch is 0.016387064 litres, and the cubic-metre figure divides
                    ' that litre result by 1000. Example: 1000 in³ gives 16.387 litres and
                    ' 0.016387 m³.
                    _CapacityLitre = (Tankvolume * 0.016387064)
                    _CapacityMeter = ((Tankvolume * 0.016387064) / 1000)
                    _CapacityGallonUK = (Tankvolume * 0.003604)
                    _CapacityGallonUS = (Tankvolume * 0.004329)
                    _CapacityBBL = (Tankvolume * 0.000103)
                    _CapacityCuft = (Tankvolume * 0.000578)
                End If

                If LiquidVolume >= 0 Then

                    _RemainingLitre = (LiquidVolume * 0.016387064)
                    _RemainingMeter = ((LiquidVolume * 0.016387064) / 1000)
                    _RemainingGallonUK = (LiquidVolume * 0.003604)
                    _RemainingGallonUS = (LiquidVolume * 0.004329)
                    _RemainingBBL = (LiquidVolume * 0.000103)
                    _RemainingCuft = (LiquidVolume * 0.000578)
                End If

        End Select

        ' Both volumes are in the same cubic unit, so the unit cancels and the ratio is the fill
        ' fraction under either Measurement.
        If LiquidVolume >= 0 Then
            _PercentageFull = LiquidVolume / Tankvolume
        End If

    End Sub


End Class
