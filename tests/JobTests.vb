' One test per job of the main window, run through Form1 as the program creates it.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class JobTests

    ''' <summary>
    ''' The colour a selected menu button takes, and the ForeColor every result label is expected to
    ''' end its fade on.
    ''' </summary>
    Private ReadOnly Orange As Color = Color.FromArgb(255, 102, 0)

    <Test>
    Public Sub StartShowsTheHorizontalTankPanelAndShutdownSavesSettings()
        Dim horizPanelShown As Boolean
        Dim saved As Boolean
        ' The flag is set only if SettingsSaving fires, so the final assert proves that closing
        ' the main window saved the settings.
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        ' My.Application.Run blocks until the main form closes, so this timer does the checking
        ' from inside the message loop: 200 ms in, it stops itself so it fires once, reads both
        ' tank panels and closes the form, which lets Run return.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim main As Form1 = My.Application.OpenForms.OfType(Of Form1)().First()
                                   horizPanelShown = main.pnlHorizTank.Visible AndAlso Not main.pnlVertTank.Visible
                                   main.Close()
                               End Sub
        timer.Start()
        My.Application.Run(New String() {})
        Assert.That(horizPanelShown)
        Assert.That(saved)
    End Sub

    <Test>
    Public Sub EveryNamedResourceIsEmbedded()
        ' Reads each non-public static property of the resources class; any Bitmap property that
        ' loads as Nothing fails with that property's name.
        For Each resource In GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            If resource.PropertyType Is GetType(Bitmap) Then Assert.That(resource.GetValue(Nothing), [Is].Not.Null, resource.Name)
        Next
        Using form As Form1 = OpenForm()
            Assert.That(form.Icon, [Is].Not.Null)
        End Using
    End Sub

    <Test>
    Public Sub MenuButtonsShowTheirPanelsAndTakeTheirColours()
        Using form As Form1 = OpenForm()
            Dim pairs As New Dictionary(Of Button, Panel) From {
                {form.btnVertTank, form.pnlVertTank}, {form.btnRectTank, form.pnlRectTank},
                {form.btnVolConvert, form.pnlVolConvert}, {form.btnAbout, form.pnlAbout}, {form.btnHorizTank, form.pnlHorizTank}}
            ' Each click must show its own panel and leave exactly one Panel among the form's
            ' direct controls visible, so switching panels also hides the one shown before.
            For Each pair In pairs
                ClickMenu(pair.Key)
                Assert.That(pair.Value.Visible, pair.Key.Name)
                Assert.That(pair.Key.BackColor, [Is].EqualTo(Orange))
                Assert.That(form.Controls.OfType(Of Panel).Count(Function(panel) panel.Visible), [Is].EqualTo(1))
            Next
            ' The horizontal tank button was clicked last, so About is no longer selected and must
            ' be back to its unselected colour.
            Assert.That(form.btnAbout.BackColor, [Is].EqualTo(Color.FromArgb(99, 40, 0)))

            ' Hover colours only an unselected button and undoes it on leave, while leaving the
            ' selected horizontal button keeps it Orange.
            Raise(form.btnAbout, "OnMouseEnter", EventArgs.Empty)
            Assert.That(form.btnAbout.BackColor, [Is].EqualTo(Orange))
            Raise(form.btnAbout, "OnMouseLeave", EventArgs.Empty)
            Assert.That(form.btnAbout.BackColor, [Is].EqualTo(Color.FromArgb(99, 40, 0)))
            Raise(form.btnHorizTank, "OnMouseLeave", EventArgs.Empty)
            Assert.That(form.btnHorizTank.BackColor, [Is].EqualTo(Orange))
        End Using
    End Sub

    <Test>
    Public Sub HorizontalTankGivesCapacityContentsAndPicture()
        Using form As Form1 = OpenForm()
            ' Worked example: a 2 m diameter by 1 m long cylinder holds π·1²·1 ≈ 3.142 m³, shown
            ' as 3142 litres. A liquid height of 1000 mm is half the diameter, so it holds half of
            ' that, 1571 litres.
            form.txtHorizDiameter.Text = "2000"
            form.txtHorizLength.Text = "1000"
            form.txtHorizLiquidHeight.Text = "1000"
            form.btnHorizCalculate.PerformClick()
            Assert.That({form.lblHorizCapLitre.Text, form.lblHorizRemLitre.Text, form.lblHorizCapMeter.Text, form.lblHorizCapCuft.Text,
                         form.lblHorizCapGuk.Text, form.lblHorizCapGus.Text, form.lblHorizCapBBL.Text},
                        [Is].EqualTo({"3142", "1571", "3.1", "111", "691", "830", "19.8"}))
            ' Pictures are compared by size, so this passes only if the half-full picture's size
            ' differs from the other bands' pictures.
            Assert.That(form.imgHorizTank.BackgroundImage.Size, [Is].EqualTo(My.Resources.horizTankHalf.Size))
        End Using
    End Sub

    <Test>
    Public Sub VerticalTankGivesCapacityContentsAndPicture()
        Using form As Form1 = OpenForm()
            ' The horizontal tank panel opens first, so the vertical panel has to be selected
            ' before its fields are used.
            ClickMenu(form.btnVertTank)
            ' Worked example: π·0.5²·2 ≈ 1.571 m³ is 1571 litres. A 500 mm liquid height is a
            ' quarter of the 2000 mm height, giving about 393 litres, 0.4 m³ and 104 US gallons.
            ' 25% falls in the quarter picture band.
            form.txtVertDiameter.Text = "1000"
            form.txtVertHeight.Text = "2000"
            form.txtVertLiquidHeight.Text = "500"
            form.btnVertCalculate.PerformClick()
            Assert.That({form.lblVertCapLitre.Text, form.lblVertRemLitre.Text, form.lblVertRemMeter.Text, form.lblVertRemGus.Text},
                        [Is].EqualTo({"1571", "393", "0.4", "104"}))
            Assert.That(form.imgVertTank.BackgroundImage.Size, [Is].EqualTo(My.Resources.vertTankQuart.Size))
        End Using
    End Sub

    <Test>
    Public Sub RectangularTankInInchesGivesCapacityContentsAndPicture()
        Using form As Form1 = OpenForm()
            ClickMenu(form.btnRectTank)
            ' Worked example: a 100 inch cube is 1,000,000 cubic inches, which is about 16387
            ' litres. At 75 of 100 inches it holds about 12290 litres, and 75% is in the
            ' three-quarter band. Index 1 of the measurement list selects inches.
            form.txtRectLength.Text = "100"
            form.txtRectWidth.Text = "100"
            form.txtRectHeight.Text = "100"
            form.txtRectLiquidHeight.Text = "75"
            form.comboRectMeasurement.SelectedIndex = 1
            form.btnRectCalculate.PerformClick()
            Assert.That({form.lblRectCapLitre.Text, form.lblRectRemLitre.Text, form.lblRectCapMeter.Text, form.lblRectCapBBL.Text},
                        [Is].EqualTo({"16387", "12290", "16.4", "103"}))
            Assert.That(form.imgRectTank.BackgroundImage.Size, [Is].EqualTo(My.Resources.rectTankThreeQuart.Size))
        End Using
    End Sub

    <Test>
    Public Sub CalculateFadesEveryResultLabelInToItsOwnColour()
        Using form As Form1 = OpenForm()
            ClickMenu(form.btnVertTank)
            form.txtVertDiameter.Text = "1000"
            form.txtVertHeight.Text = "1000"
            form.txtVertLiquidHeight.Text = "1000"
            ' Worked example: π·0.5²·1 ≈ 0.785 m³, shown as 785 litres. Right after the click,
            ' each label's text colour equals the panel's background, which is where DoFade
            ' starts.
            form.btnVertCalculate.PerformClick()
            Dim labels = form.pnlVertTank.Controls.OfType(Of FadeLabel)().ToList()
            Assert.That(labels.Count, [Is].EqualTo(12))
            Assert.That(labels(0).ForeColor, [Is].EqualTo(form.pnlVertTank.BackColor))
            ' The second click lands while the first fade is still running. DoFade then keeps the
            ' end colour it captured at first, so the labels must still finish on Orange and not
            ' on the half-faded colour.
            Pump(200)
            form.btnVertCalculate.PerformClick()
            Pump(1000)
            For Each label In labels
                Assert.That(label.ForeColor, [Is].EqualTo(Orange), label.Name)
            Next
            Assert.That(form.lblVertCapLitre.Text, [Is].EqualTo("785"))
        End Using
    End Sub

    <Test>
    Public Sub VolumeConversionShowsFigureAndUnit()
        Using form As Form1 = OpenForm()
            ClickMenu(form.btnVolConvert)
            form.txtInputVolume.Text = "10"
            form.lstConvertFrom.SelectedIndex = 4
            form.lstConvertTo.SelectedIndex = 0
            form.btnConvertCalculate.PerformClick()
            ' The result is read after the message loop runs, so anything shown on a timer has had
            ' time to appear. Ten units giving 1,589.9 litres means a factor of about 159 litres
            ' per unit of list entry 4.
            Pump(100)
            Assert.That(form.lblConvertResult.Text, [Is].EqualTo("1,589.9"))
            Assert.That(form.lblConvertResultType.Text, [Is].EqualTo("Litres"))
        End Using
    End Sub

    <Test>
    Public Sub InvalidFieldShowsItsMessageAndKeepsTheResults()
        Using form As Form1 = OpenForm()
            form.txtHorizDiameter.Text = "2000"
            form.txtHorizLength.Text = "12.5"
            ' A decimal point fails the digits-only input rule, so the box names LENGTH. The
            ' capacity label keeps the "0" it showed before any calculation.
            Dim message As String = MessageBoxTextDuring(Sub() form.btnHorizCalculate.PerformClick())
            StringAssert.Contains("Input Error", message)
            StringAssert.Contains("invalid LENGTH", message)
            Assert.That(form.lblHorizCapLitre.Text, [Is].EqualTo("0"))
        End Using
    End Sub

    <Test>
    Public Sub AboutLinksHandTheWebsiteToTheDesktopOpener()
        ' A uniquely named temporary folder keeps runs from sharing the record file.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "opener" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim opened As String = IO.Path.Combine(folder, "opened")
        ' A stub xdg-open script appends its first argument to the record file. Putting its folder
        ' first on PATH makes it the opener the links reach. This relies on a Unix-like shell,
        ' chmod and ':' as the PATH separator.
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & opened & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Using form As Form1 = OpenForm()
                ' Both About links are fired: the form's website link label through OnLinkClicked
                ' and the About panel's link through OnClick.
                Raise(form.linkWebsite, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.linkWebsite.Links(0)))
                ClickMenu(form.btnAbout)
                Raise(form.linkAboutVisitWebsite, "OnClick", EventArgs.Empty)
            End Using
            ' The opener runs as a separate process, so the test polls for up to five seconds for
            ' both lines to appear rather than reading once.
            Dim until As Date = Date.Now.AddSeconds(5)
            Do Until (IO.File.Exists(opened) AndAlso IO.File.ReadAllLines(opened).Length = 2) OrElse Date.Now > until
                Threading.Thread.Sleep(50)
            Loop
            Dim lines As String() = IO.File.ReadAllLines(opened)
            Assert.That(lines.Length, [Is].EqualTo(2))
            For Each line In lines
                StringAssert.StartsWith("http://www.tankvendor.example/?utm_source=", line)
            Next
        Finally
            ' PATH is restored even when an assert fails, so later tests do not reach the stub
            ' opener.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

End Class
