' Runs the main window of the tank calculator: a row of menu buttons switches which of five panels
' is visible, and each tank panel's Calculate button validates its text boxes, feeds them to a
' VolumeCalculation, copies the capacity and remaining figures into labels and picks a fill-level
' picture. The conversion panel maps the two list selections to unit types and formats the
' converted value. ChangeButtonState and ShowPanel share the field ButtonWithFocus and walk only
' the form's direct child controls, so the menu buttons and panels must sit directly on the form.
' Every calculation stops at the first field that IsValid rejects.
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Local Enums"
    ''' <summary>
    ''' Names the field being checked; IsValid and DisplayError both switch on it, so a new value
    ''' needs a case in each to get a check and a message.
    ''' </summary>
    Public Enum ValidationType
        Diameter
        Length
        Width
        Height
        LiquidVolume
        Volume
    End Enum

    ''' <summary>
    ''' Visual states for the menu buttons; ChangeButtonState picks the colours for each.
    ''' </summary>
    Public Enum ButtonStates
        Hover
        Blur
        Click
    End Enum
#End Region

#Region "Local Methods"

    ''' <summary>
    ''' One handler serves all five menu buttons: it first restyles the clicked button, then shows
    ''' the panel that matches the button's Name.
    ''' </summary>
    Private Sub btnHorizTank_MouseUp(sender As Object, e As _
                                    System.Windows.Forms.MouseEventArgs) _
                                    Handles btnHorizTank.MouseUp, btnVertTank.MouseUp, _
                                            btnRectTank.MouseUp, btnVolConvert.MouseUp, _
                                            btnAbout.MouseUp

        ChangeButtonState(sender, ButtonStates.Click)

        ' The sender is matched by its Name string, so renaming a menu button in the designer
        ' without changing these cases leaves its panel unreachable.
        Select Case sender.name
            Case "btnHorizTank"
                ShowPanel(pnlHorizTank)

            Case "btnVertTank"
                ShowPanel(pnlVertTank)

            Case "btnRectTank"
                ShowPanel(pnlRectTank)

            Case "btnVolConvert"
                ShowPanel(pnlVolConvert)

            Case "btnAbout"
                ShowPanel(pnlAbout)

            ' A name that matches no case has still been restyled above, but the visible panel
            ' stays as it was.
            Case Else
                ' Do nothing.
        End Select

    End Sub


    ''' <summary>
    ''' Colours a menu button for hover, blur or click; ButtonWithFocus remembers the last clicked
    ''' button so that it keeps the lit colours when the pointer leaves it.
    ''' </summary>
    Private Sub ChangeButtonState(ByVal button As Button, ByVal buttonState As ButtonStates)

        Dim backColorDefault As Color = Color.FromArgb(255, 102, 0)
        Dim foreColorDefault As Color = Color.FromArgb(255, 255, 255)
        ' Dim colours for every menu button that is not the current selection; the default and
        ' clicked pairs hold the same orange and white.
        Dim backColorNotClicked As Color = Color.FromArgb(99, 40, 0)
        Dim foreColorNotClicked As Color = Color.FromArgb(248, 90, 0)
        Dim backColorClicked As Color = Color.FromArgb(255, 102, 0)
        Dim foreColorClicked As Color = Color.FromArgb(255, 255, 255)

        Select Case buttonState
            Case ButtonStates.Hover
                button.BackColor = backColorDefault
                button.ForeColor = foreColorDefault

            Case ButtonStates.Blur
                ' Skipping the current selection keeps the active page's button lit after the
                ' pointer moves off it.
                If Not ButtonWithFocus Is button Then
                    button.BackColor = backColorNotClicked
                    button.ForeColor = foreColorNotClicked
                End If

            Case ButtonStates.Click
                ' Clicking the button that is already selected changes nothing; otherwise the
                ' clicked button is lit and every other button on the form is dimmed in one pass.
                If Not ButtonWithFocus Is button Then
                    ' Me.Controls holds only the form's direct children, so a button placed inside
                    ' a panel is neither lit nor dimmed here.
                    For Each control As Control In Me.Controls
                        If TypeOf control Is Button Then
                            If control Is button Then
                                control.BackColor = backColorClicked
                                control.ForeColor = foreColorClicked

                                ' Set only when the clicked button is found among the form's
                                ' controls; the Blur and Click cases read it on later calls.
                                ButtonWithFocus = button
                            Else
                                control.BackColor = backColorNotClicked
                                control.ForeColor = foreColorNotClicked
                            End If
                        End If

                    Next

                End If

        End Select

    End Sub


    ''' <summary>
    ''' Makes the given panel the only visible Panel among the form's direct children; controls of
    ''' other types are left untouched.
    ''' </summary>
    Private Sub ShowPanel(ByVal panel As Panel)
        For Each control As Control In Me.Controls
            If TypeOf control Is Panel Then
                If control Is panel Then
                    control.Visible = True
                Else
                    control.Visible = False
                End If
            End If

        Next
    End Sub


    ''' <summary>
    ''' Shows an exclamation message box naming the rejected field; the title defaults to "Input
    ''' Error" when none is passed.
    ''' </summary>
    Private Sub DisplayError(ByVal errorType As ValidationType, _
                             Optional errorTitle As String = "Input Error")
        Select Case errorType
            Case ValidationType.Diameter
                MsgBox("You have entered and invalid DIAMETER." & vbCrLf & vbCrLf & "Please enter numbers between 0 " & _
                "and 9.", MsgBoxStyle.Exclamation, errorTitle)

            Case ValidationType.Height
                MsgBox("You have entered and invalid HEIGHT." & vbCrLf & vbCrLf & "Please enter numbers between 0 " & _
                "and 9.", MsgBoxStyle.Exclamation, errorTitle)

            Case ValidationType.Length
                MsgBox("You have entered and invalid LENGTH." & vbCrLf & vbCrLf & "Please enter numbers between 0 " & _
                       "and 9.", MsgBoxStyle.Exclamation, errorTitle)

            Case ValidationType.Width
                MsgBox("You have entered and invalid WIDTH." & vbCrLf & vbCrLf & "Please enter numbers between 0 " & _
                       "and 9.", MsgBoxStyle.Exclamation, errorTitle)

            Case ValidationType.LiquidVolume
                MsgBox("You have entered and invalid LIQUID VOLUME." & _
                       vbCrLf & vbCrLf & "Please enter numbers between 0 " & _
                       "and 9.", MsgBoxStyle.Exclamation, errorTitle)

            Case ValidationType.Volume
                MsgBox("You have entered and invalid VOLUME." & _
                       vbCrLf & vbCrLf & "Please enter numbers between 0 " & _
                       "and 9.", MsgBoxStyle.Exclamation, errorTitle)

        End Select

    End Sub


    ''' <summary>
    ''' Checks a text box against the rule for the field type and shows the matching message before
    ''' returning False; every field type uses the same digit-only rule.
    ''' </summary>
    Private Function IsValid(ByVal inputType As ValidationType, _
                             ByRef input As TextBox) As Boolean
        Select Case inputType
            Case ValidationType.Diameter
                ' The pattern needs one or more digits 0 to 9 and nothing else, so "120" passes
                ' while an empty box, "12.5", "-3" and " 12" fail.
                If Not Regex.IsMatch(input.Text, "^[0-9]+$") Then
                    DisplayError(ValidationType.Diameter)
                    Return False
                End If

            Case ValidationType.Height
                If Not Regex.IsMatch(input.Text, "^[0-9]+$") Then
                    DisplayError(ValidationType.Height)
                    Return False
                End If

            Case ValidationType.Length
                If Not Regex.IsMatch(input.Text, "^[0-9]+$") Then
                    DisplayError(ValidationType.Length)
                    Return False
                End If

            Case ValidationType.Width
                If Not Regex.IsMatch(input.Text, "^[0-9]+$") Then
                    DisplayError(ValidationType.Width)
                    Return False
                End If

            Case ValidationType.LiquidVolume
                If Not Regex.IsMatch(input.Text, "^[0-9]+$") Then
                    DisplayError(ValidationType.LiquidVolume)
                    Return False
                End If

            Case ValidationType.Volume
                If Not Regex.IsMatch(input.Text, "^[0-9]+$") Then
                    DisplayError(ValidationType.Volume)
                    Return False
                End If


        End Select

        ' Reached only when the text matched, since each failing case has already returned.
        Return True

    End Function

#End Region

#Region "Local Events"
    ''' <summary>
    ''' Painted on every redraw of the form, in the same orange as the lit menu button; the bar is
    ''' 892 pixels wide and 5 high, starting at y = 65.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a orange line on top of the menu bar.
        Using orangeBrush As New SolidBrush(Color.FromArgb(255, 102, 0))
            e.Graphics.FillRectangle(orangeBrush, 0, 65, 892, 5)
        End Using

    End Sub

    ''' <summary>
    ''' Hands WebsiteLink to Process.Start, which opens it with the shell's default handler for that
    ''' kind of target.
    ''' </summary>
    Private Sub linkWebsite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkWebsite.LinkClicked
        OpenWebsite()

    End Sub

    ''' <summary>
    ''' Under Unix names the default handler, xdg-open, since Mono's shell execute of a URL gives up
    ''' once it has found it.
    ''' </summary>
    Private Sub OpenWebsite()
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", WebsiteLink) Else Process.Start(WebsiteLink)
    End Sub

#End Region

#Region "Horizontal Cylinder"

    ''' <summary>
    ''' Checks diameter, length and liquid height in that order; the first failure shows one message
    ''' and leaves the results already on screen unchanged.
    ''' </summary>
    Private Sub btnHorizCalculate_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles btnHorizCalculate.Click
        ' Check for valid inputs.
        If Not (IsValid(ValidationType.Diameter, txtHorizDiameter)) Then Exit Sub

        If Not (IsValid(ValidationType.Length, txtHorizLength)) Then Exit Sub

        ' The liquid height is checked as ValidationType.LiquidVolume, so its error message names
        ' LIQUID VOLUME.
        If Not (IsValid(ValidationType.LiquidVolume, txtHorizLiquidHeight)) Then Exit Sub

        ' Calculate results
        Dim vCalc As New VolumeCalculation
        ' All inputs and the unit choice must be set before CalculateHorizontalCylindricalTank
        ' runs, since the result properties read below are filled by that call.
        With vCalc
            .Length = txtHorizLength.Text
            .Diameter = txtHorizDiameter.Text
            .LiquidHeight = txtHorizLiquidHeight.Text
            ' The combo box's selected position, not its text, tells VolumeCalculation which unit
            ' the dimensions are in.
            .Measurement = comboHorizMeasurement.SelectedIndex
            .CalculateHorizontalCylindricalTank()

        End With

        ' Display total capacity results.
        lblHorizCapLitre.Text = vCalc.CapacityLitre
        lblHorizCapMeter.Text = vCalc.CapacityMeter
        lblHorizCapCuft.Text = vCalc.CapacityCuft
        lblHorizCapGuk.Text = vCalc.CapacityGallonUK
        lblHorizCapGus.Text = vCalc.CapacityGallonUS
        lblHorizCapBBL.Text = vCalc.CapacityBBL

        ' Display remainder results.
        lblHorizRemLitre.Text = vCalc.RemainingLitre
        lblHorizRemMeter.Text = vCalc.RemainingMeter
        lblHorizRemCuft.Text = vCalc.RemainingCuft
        lblHorizRemGuk.Text = vCalc.RemainingGallonUK
        lblHorizRemGus.Text = vCalc.RemainingGallonUS
        lblHorizRemBBL.Text = vCalc.RemainingBBL

        ' Show results
        For Each control As Control In pnlHorizTank.Controls
            ' Only labels that sit directly on the panel are faded in, each started with the same
            ' argument of 20.
            If TypeOf control Is FadeLabel Then CType(control, FadeLabel).DoFade(20)
        Next

        ' Change the tank image according to the percentage liquid.
        Select Case vCalc.PercentageFull
            ' PercentageFull is compared as a fraction of full, and the first matching case wins:
            ' 0.5 picks the half picture, 0.95 picks the full one.
            Case 0.01 To 0.34
                ' 1% to 34%.
                imgHorizTank.BackgroundImage = My.Resources.horizTankQuart

            Case 0.35 To 0.64
                ' 35% to 64%.
                imgHorizTank.BackgroundImage = My.Resources.horizTankHalf

            Case 0.65 To 0.89
                ' 65% to 89%.
                imgHorizTank.BackgroundImage = My.Resources.horizTankThreeQuart

            ' Anything at or above 0.9, including values above 1, shows the full tank.
            Case Is >= 0.9
                ' 90% to 100%.
                imgHorizTank.BackgroundImage = My.Resources.horizTankFull

            ' Zero, negative values and fractions below 0.01 show the empty tank.
            Case Else
                ' 0% or 0.xx
                imgHorizTank.BackgroundImage = My.Resources.horizTankEmpty

        End Select
    End Sub

    ''' <summary>
    ''' Draws the grey dividers that separate the panel's input, result and picture areas; the
    ''' coordinates are fixed pixel positions tied to the designer layout.
    ''' </summary>
    Private Sub pnlHorizTank_Paint(sender As Object, e As PaintEventArgs) Handles pnlHorizTank.Paint
        Dim penGray20 As New Pen(Color.FromArgb(255, 85, 85, 85), 1)
        e.Graphics.DrawLine(penGray20, 614, 55, 614, 150)
        e.Graphics.DrawLine(penGray20, 20, 233, 850, 233)
        e.Graphics.DrawLine(penGray20, 436, 270, 436, 375)
        penGray20.Dispose()

    End Sub

#End Region

#Region "Vertical Cylinder"

    ''' <summary>
    ''' Same flow as the horizontal handler, but the tank is described by diameter, height and
    ''' liquid height.
    ''' </summary>
    Private Sub btnVertCalculate_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                        Handles btnVertCalculate.Click
        ' Check for valid inputs.
        If Not (IsValid(ValidationType.Diameter, txtVertDiameter)) Then Exit Sub

        If Not (IsValid(ValidationType.Height, txtVertHeight)) Then Exit Sub

        ' As on the horizontal panel, the liquid height field reports its errors as LIQUID VOLUME.
        If Not (IsValid(ValidationType.LiquidVolume, txtVertLiquidHeight)) Then Exit Sub

        ' Calculate results
        Dim vCalc As New VolumeCalculation
        With vCalc
            .Height = txtVertHeight.Text
            .Diameter = txtVertDiameter.Text
            .LiquidHeight = txtVertLiquidHeight.Text
            .Measurement = comboVertMeasurement.SelectedIndex
            ' Height takes the place of the horizontal tank's length here; Length is never set on
            ' this new instance.
            .CalculateVerticalCylindricalTank()


        End With

        ' Display total capacity results.
        lblVertCapLitre.Text = vCalc.CapacityLitre
        lblVertCapMeter.Text = vCalc.CapacityMeter
        lblVertCapCuft.Text = vCalc.CapacityCuft
        lblVertCapGuk.Text = vCalc.CapacityGallonUK
        lblVertCapGus.Text = vCalc.CapacityGallonUS
        lblVertCapBBL.Text = vCalc.CapacityBBL

        ' Display remainder results.
        lblVertRemLitre.Text = vCalc.RemainingLitre
        lblVertRemMeter.Text = vCalc.RemainingMeter
        lblVertRemCuft.Text = vCalc.RemainingCuft
        lblVertRemGuk.Text = vCalc.RemainingGallonUK
        lblVertRemGus.Text = vCalc.RemainingGallonUS
        lblVertRemBBL.Text = vCalc.RemainingBBL

        ' Show results
        For Each control As Control In pnlVertTank.Controls
            ' Fades in every result label that is a direct child of the vertical panel.
            If TypeOf control Is FadeLabel Then CType(control, FadeLabel).DoFade(20)
        Next

        ' Change the tank image according to the percentage liquid.
        Select Case vCalc.PercentageFull
            ' Uses the same fraction bands as the horizontal tank, with the vertical pictures.
            Case 0.01 To 0.34
                ' 1% to 34%.
                imgVertTank.BackgroundImage = My.Resources.vertTankQuart

            Case 0.35 To 0.64
                ' 35% to 64%.
                imgVertTank.BackgroundImage = My.Resources.vertTankHalf

            Case 0.65 To 0.89
                ' 65% to 89%.
                imgVertTank.BackgroundImage = My.Resources.vertTankThreeQuart

            Case Is >= 0.9
                ' 90% to 100%.
                imgVertTank.BackgroundImage = My.Resources.vertTankFull

            Case Else
                ' 0% or 0.xx
                imgVertTank.BackgroundImage = My.Resources.vertTankEmpty

        End Select
    End Sub

    ''' <summary>
    ''' Same three grey dividers as the horizontal panel, at the same pixel positions.
    ''' </summary>
    Private Sub pnlVertTank_Paint(sender As Object, e As PaintEventArgs) Handles pnlVertTank.Paint
        Dim penGray20 As New Pen(Color.FromArgb(255, 85, 85, 85), 1)
        e.Graphics.DrawLine(penGray20, 614, 55, 614, 150)
        e.Graphics.DrawLine(penGray20, 20, 233, 850, 233)
        e.Graphics.DrawLine(penGray20, 436, 270, 436, 375)
        penGray20.Dispose()

    End Sub

#End Region

#Region "Rectangular"

    ''' <summary>
    ''' Validates length, width, height and liquid height in that order before any calculation,
    ''' stopping at the first field that fails.
    ''' </summary>
    Private Sub btnRectCalculate_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                        Handles btnRectCalculate.Click
        ' Check for valid inputs.
        If Not (IsValid(ValidationType.Length, txtRectLength)) Then Exit Sub

        If Not (IsValid(ValidationType.Width, txtRectWidth)) Then Exit Sub

        If Not (IsValid(ValidationType.Height, txtRectHeight)) Then Exit Sub

        If Not (IsValid(ValidationType.LiquidVolume, txtRectLiquidHeight)) Then Exit Sub

        ' Calculate results
        Dim vCalc As New VolumeCalculation
        With vCalc
            .Width = txtRectWidth.Text
            .Height = txtRectHeight.Text
            .Length = txtRectLength.Text
            .LiquidHeight = txtRectLiquidHeight.Text
            .Measurement = comboRectMeasurement.SelectedIndex
            ' Needs width, height, length and liquid height set first; Diameter is not set on this
            ' path.
            .CalculateRectangularTank()

        End With

        ' Display total capacity results.
        lblRectCapLitre.Text = vCalc.CapacityLitre
        lblRectCapMeter.Text = vCalc.CapacityMeter
        lblRectCapCuft.Text = vCalc.CapacityCuft
        lblRectCapGuk.Text = vCalc.CapacityGallonUK
        lblRectCapGus.Text = vCalc.CapacityGallonUS
        lblRectCapBBL.Text = vCalc.CapacityBBL

        ' Display remainder results.
        lblRectRemLitre.Text = vCalc.RemainingLitre
        lblRectRemMeter.Text = vCalc.RemainingMeter
        lblRectRemCuft.Text = vCalc.RemainingCuft
        lblRectRemGuk.Text = vCalc.RemainingGallonUK
        lblRectRemGus.Text = vCalc.RemainingGallonUS
        lblRectRemBBL.Text = vCalc.RemainingBBL

        ' Show results
        For Each control As Control In pnlRectTank.Controls
            If TypeOf control Is FadeLabel Then CType(control, FadeLabel).DoFade(20)
        Next

        ' Change the tank image according to the percentage liquid.
        Select Case vCalc.PercentageFull
            ' Same fraction bands as the cylinder tanks: for example 0.7 selects the three-quarter
            ' picture.
            Case 0.01 To 0.34
                ' 1% to 34%.
                imgRectTank.BackgroundImage = My.Resources.rectTankQuart

            Case 0.35 To 0.64
                ' 35% to 64%.
                imgRectTank.BackgroundImage = My.Resources.rectTankHalf

            Case 0.65 To 0.89
                ' 65% to 89%.
                imgRectTank.BackgroundImage = My.Resources.rectTankThreeQuart

            Case Is >= 0.9
                ' 90% to 100%.
                imgRectTank.BackgroundImage = My.Resources.rectTankFull

            Case Else
                ' 0% or 0.xx
                imgRectTank.BackgroundImage = My.Resources.rectTankEmpty

        End Select
    End Sub

    ''' <summary>
    ''' The first vertical divider here runs down to y = 178, further than on the cylinder panels.
    ''' </summary>
    Private Sub pnlRectTank_Paint(sender As Object, e As PaintEventArgs) Handles pnlRectTank.Paint
        Dim penGray20 As New Pen(Color.FromArgb(255, 85, 85, 85), 1)
        e.Graphics.DrawLine(penGray20, 614, 55, 614, 178)
        e.Graphics.DrawLine(penGray20, 20, 233, 850, 233)
        e.Graphics.DrawLine(penGray20, 436, 270, 436, 375)
        penGray20.Dispose()

    End Sub

#End Region

#Region "Volume Convert"

    ''' <summary>
    ''' Converts the typed volume between the units chosen in the two lists and shows the rounded
    ''' result with the target unit's name.
    ''' </summary>
    Private Sub btnConvertCalculate_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles btnConvertCalculate.Click
        ' The conversion accepts whole-number volumes only, under the same digit-only rule as the
        ' tank fields.
        If Not (IsValid(ValidationType.Volume, txtInputVolume)) Then Exit Sub

        ' Declare variables.
        Dim vCalc As New VolumeCalculation
        ' Both units start as Litres, so list text that matches no case below is treated as
        ' litres.
        Dim inputUnit As VolumeCalculation.UnitTypes = VolumeCalculation.UnitTypes.Litres
        Dim outputUnit As VolumeCalculation.UnitTypes = VolumeCalculation.UnitTypes.Litres
        ' Decimal places for the result: 0 unless either unit is cubic metres or barrels, in which
        ' case it becomes 1 and stays 1.
        Dim numDec As Integer = 0

        ' Set units.
        Select Case lstConvertFrom.SelectedItem.ToLower
            ' Matching is on the lower-cased item text, so list items must read exactly as these
            ' strings apart from case.
            Case "litres"
                inputUnit = VolumeCalculation.UnitTypes.Litres

            Case "meters cubed"
                inputUnit = VolumeCalculation.UnitTypes.MetersCubed
                numDec = 1

            Case "gallons (uk)"
                inputUnit = VolumeCalculation.UnitTypes.GallonsUK

            Case "gallons (us)"
                inputUnit = VolumeCalculation.UnitTypes.GallonsUS

            Case "bbl"
                inputUnit = VolumeCalculation.UnitTypes.BBL
                numDec = 1

            Case "cu.ft"
                inputUnit = VolumeCalculation.UnitTypes.Cuft

        End Select

        ' Same mapping for the target unit; it can raise numDec to 1 but never lowers it.
        Select Case lstConvertTo.SelectedItem.ToString.ToLower
            Case "litres"
                outputUnit = VolumeCalculation.UnitTypes.Litres

            Case "meters cubed"
                outputUnit = VolumeCalculation.UnitTypes.MetersCubed
                ' For example, litres to meters cubed shows one decimal, so a result of 2.36 shows
                ' as 2.4, while litres to gallons rounds to a whole number.
                numDec = 1

            Case "gallons (uk)"
                outputUnit = VolumeCalculation.UnitTypes.GallonsUK

            Case "gallons (us)"
                outputUnit = VolumeCalculation.UnitTypes.GallonsUS

            Case "bbl"
                outputUnit = VolumeCalculation.UnitTypes.BBL
                numDec = 1

            Case "cu.ft"
                outputUnit = VolumeCalculation.UnitTypes.Cuft

        End Select

        ' Calculate results.
        lblConvertResult.Text = (FormatNumber(vCalc.ConvertVolume(txtInputVolume.Text, _
                                         inputUnit, outputUnit), numDec))

        ' The unit label reuses the chosen list text as shown, not the lower-cased form used for
        ' matching.
        lblConvertResultType.Text = lstConvertTo.SelectedItem.ToString

    End Sub


    ''' <summary>
    ''' Three vertical grey dividers at x = 204, 424 and 640 split the conversion panel into
    ''' columns.
    ''' </summary>
    Private Sub pnlVolConvert_Paint(sender As Object, e As PaintEventArgs) Handles pnlVolConvert.Paint
        Dim penGray20 As New Pen(Color.FromArgb(255, 85, 85, 85), 1)
        e.Graphics.DrawLine(penGray20, 204, 20, 204, 159)
        e.Graphics.DrawLine(penGray20, 424, 20, 424, 159)
        e.Graphics.DrawLine(penGray20, 640, 20, 640, 159)
        penGray20.Dispose()

    End Sub

    ''' <summary>
    ''' Owner-draws both unit lists: the default background first, then an orange fill over a
    ''' selected item, then the text and the focus rectangle.
    ''' </summary>
    Private Sub lstConvert_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstConvertTo.DrawItem, lstConvertFrom.DrawItem
        e.DrawBackground()
        ' DrawItemState is a set of flags, so the Selected bit is tested with And rather than by
        ' comparing the whole state.
        If ((e.State And DrawItemState.Selected) = DrawItemState.Selected) Then
            ' Draw the background of the selected item.
            Dim RectBackColor As New SolidBrush(Color.FromArgb(255, 102, 0))
            e.Graphics.FillRectangle(RectBackColor, e.Bounds)
            RectBackColor.Dispose()
        End If
        ' Draw the current item text based on the current Font and the custom brush settings.
        Using myBrush As New SolidBrush(e.ForeColor)
            ' The text for either list is read from lstConvertFrom at e.Index, so both lists must
            ' hold the same items in the same order for the right text to appear.
            e.Graphics.DrawString(lstConvertFrom.GetItemText(lstConvertFrom.Items(e.Index)), e.Font, myBrush, e.Bounds)
        End Using
        ' If the ListBox has focus, draw a focus rectangle around the selected item.
        e.DrawFocusRectangle()

    End Sub

#End Region

#Region "About"

    ''' <summary>
    ''' Opens WebsiteLink the same way as linkWebsite_LinkClicked.
    ''' </summary>
    Private Sub linkAboutVisitWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles linkAboutVisitWebsite.Click
        OpenWebsite()

    End Sub

#End Region

End Class
