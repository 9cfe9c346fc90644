''' <summary>
''' Checks the lens calculator dashboard by filling its boxes and reading the camera cards named "0"
''' to "3". Every test starts from Program.Start, which empties the database tables so main_Load
''' refills them. Edits reach the cards only after Recalculate has waited for Timer1 to stop. A
''' black fore colour marks a camera that fits and dark gray one that does not.
''' </summary>
Public Class LensCalculatorTest
    Private Shared Function Enter(distance As String, fovW As String, fovH As String, Optional resolution As String = "1") As dashLensCalculator
        Dim dash = Dashboard(Of dashLensCalculator)(Program.Start())
        dash.lcDistance.Text = distance
        dash.lcFovW.Text = fovW
        dash.lcFovH.Text = fovH
        dash.lcResolution.Text = resolution
        ' All four boxes are set before the single wait, and cards must be fetched only after it,
        ' since the calculation replaces them (the focal-length test sees the old card disposed).
        Recalculate(dash)
        Return dash
    End Function

    <Fact>
    Sub RecalculatesTheCardsFromTheBoxes()
        ' Camera 2 (4.8 x 3.6 mm, 1280 px wide): scale 4.8 / 20 = 0.24, lens (200 + 28.44) * 0.24
        ' = 54.8 -> 50 mm; d2 = 50 / 0.24 + 50 - (64 - 39.5) = 233.8; extension 50 * (0.24 - 0.2)
        ' = 2 -> 5 mm spacer; d0 = d2 + 46.2 + 6.82 + 5 + 44.2 = 336.1; (46.2 + 5 - 36) / 12 -> 2.
        Dim dash = Enter("200", "20", "10", "26")
        Dim card2 = Card(dash, "2")
        Assert.Equal(Color.Black, card2.ForeColor)
        ' 64 Px/mm is 1280 px over the 20 mm width, and d2 and d0 are the traced 233.8 and 336.1
        ' rounded to whole millimetres.
        Assert.Equal({"d2: 234mm", "d0: 336mm", "20mm", "15mm", "64 Px/mm"}, {card2.cCalculated1.Text, card2.cCalculated1a.Text, card2.cCalculated2.Text, card2.cCalculated3.Text, card2.cCalculated4.Text})
        Assert.Equal({"Objektiv: 50mm", "AO000547", "Zwischenring: 5mm", "AO000175", "2x AO000399"}, {card2.cTextFat5.Text, card2.cProduct1.Text, card2.cTextFat6.Text, card2.cProduct2.Text, card2.cProduct3.Text})
        ' Camera 1 spans the 20 mm width with 640 px, 32 Px/mm, above the 26 asked for.
        Assert.Equal(Color.Black, Card(dash, "1").ForeColor)
        ' At 10 Px/mm a 100 x 100 field needs 1000 px each way: camera 2 has 1280 x 960,
        ' camera 3 1600 x 1200.
        dash = Enter("500", "100", "100", "10")
        Assert.Equal({Color.DarkGray, Color.Black}, {Card(dash, "2").ForeColor, Card(dash, "3").ForeColor})
    End Sub

    <Fact>
    Sub MarksEmptyAndNonNumericBoxesAndHoldsTheFovMinimum()
        ' The form is kept to read the parsed values distance2, fovW and fovH. These and the box
        ' colours change as soon as Text is set, so no Recalculate is needed.
        Dim form = Program.Start()
        Dim dash = Dashboard(Of dashLensCalculator)(form)
        dash.lcDistance.Text = ""
        Assert.Equal({dash.wrong, dash.wrong}, {dash.lcDistance.BackColor, dash.lcDistanceInfo.BackColor})
        Assert.Equal(0.0, form.distance2)
        dash.lcFovW.Text = "abc"
        Assert.Equal({dash.wrong, dash.wrong}, {dash.lcFovW.BackColor, dash.lcFovWInfo.BackColor})
        Assert.Equal(0.0, form.fovW)
        ' "1" parses but lies below the minimum, so both controls are marked wrong. Yet fovH holds
        ' database.lcFovH_min rather than the 0 stored for empty or non-numeric input.
        dash.lcFovH.Text = "1"
        Assert.Equal({dash.wrong, dash.wrong}, {dash.lcFovH.BackColor, dash.lcFovHInfo.BackColor})
        Assert.Equal(database.lcFovH_min, form.fovH)
        dash.lcDistance.Text = "150"
        Assert.Equal(Color.White, dash.lcDistance.BackColor)
        Assert.Equal(150.0, form.distance2)
    End Sub

    <Fact>
    Sub FocalLengthChoiceShiftsTheLensAndFailsPastTheListEnd()
        ' Defaults: the closest lenses are 34 mm (id 6) for camera 1 and 72.8 mm, the last, for camera 3.
        Dim dash = Dashboard(Of dashLensCalculator)(Program.Start())
        Dim oldCard = Card(dash, "1")
        ' Checking lcChangeG rebuilds the cards: camera 1 moves from 34 mm to the next lens, 50
        ' mm, while camera 3, already on the last lens, is pushed past the list end and turns dark
        ' gray.
        dash.lcChangeG.Checked = True
        Recalculate(dash)
        Assert.True(oldCard.IsDisposed)
        Assert.Equal("Objektiv: 50mm", Card(dash, "1").cTextFat5.Text)
        Assert.Equal(Color.Black, Card(dash, "1").ForeColor)
        Assert.Equal("Objektiv: 75mm", Card(dash, "3").cTextFat5.Text)
        Assert.Equal(Color.DarkGray, Card(dash, "3").ForeColor)
        ' lcChangeK shifts the other way: camera 1 gets 25 mm and camera 3 fits again.
        dash.lcChangeK.Checked = True
        Recalculate(dash)
        Assert.Equal("Objektiv: 25mm", Card(dash, "1").cTextFat5.Text)
        Assert.Equal(Color.Black, Card(dash, "3").ForeColor)
    End Sub

    <Fact>
    Sub CompactCameraIsRejectedOutsideItsLensRange()
        ' Defaults: scale 0.288, 100 * 0.288 -> 16 mm; d1 = 16 / 0.288 + 16 - 11 = 60.6, below 70.
        Dim dash = Dashboard(Of dashLensCalculator)(Program.Start())
        Assert.Equal("d1: 61mm", Card(dash, "0").cCalculated1.Text)
        Assert.Equal(Color.DarkGray, Card(dash, "0").ForeColor)
        ' Scale 0.00288 -> 10 mm; d1 = 10 / 0.00288 + 10 - 17.4 = 3464.8, above 2000.
        dash = Enter("1000", "1000", "1000")
        Assert.Equal(Color.DarkGray, Card(dash, "0").ForeColor)
        ' Scale 0.144, 50 * 0.144 -> 10 mm; d1 = 69.4 + 10 - 17.4 = 62.0, d0 = d1 + 38.
        dash = Enter("50", "20", "20")
        Dim card0 = Card(dash, "0")
        Assert.Equal(Color.Black, card0.ForeColor)
        ' The compact card writes its lens with a space before "mm", unlike cards 1 to 3.
        Assert.Equal({"d1: 62mm", "d0: 100mm", "Objektiv: 10 mm"}, {card0.cCalculated1.Text, card0.cCalculated1a.Text, card0.cTextFat5.Text})
    End Sub

    <Fact>
    Sub ProfiBoxTakesTheProfiLensList()
        ' Scale 0.144, 7.2 -> 12 mm from the Profi list; d1 = 12 / 0.144 + 12 - 16 = 79.3.
        Dim dash = Enter("50", "20", "20")
        ' CheckBox1 takes effect only after the recalculation, which rebuilds card 0 from the
        ' Profi list.
        dash.CheckBox1.Checked = True
        Recalculate(dash)
        Dim card0 = Card(dash, "0")
        Assert.Equal({"d1: 79mm", "Objektiv: 12 mm"}, {card0.cCalculated1.Text, card0.cTextFat5.Text})
    End Sub

    <Fact>
    Sub PicksTheSpacerAndCountsTheProtectorModules()
        ' Camera 1: scale 2.69 / 30, 378.4 * 0.0897 -> 34 mm; extension 34 * (0.0897 - 0.0929) < 0:
        ' no spacer, and 35.4 mm fits the tube: no module, both rows hidden.
        ' Camera 3: scale 0.176 -> 72.8 mm; extension 4.36 -> 5 mm spacer; (70.1 + 5 - 36) / 12 -> 4.
        Dim dash = Enter("350", "30", "30")
        Assert.False(Card(dash, "1").Panel4.Visible)
        Assert.False(Card(dash, "1").Panel3.Visible)
        Assert.Equal({"Zwischenring: 5mm", "4x AO000399"}, {Card(dash, "3").cTextFat6.Text, Card(dash, "3").cProduct3.Text})
        Assert.True(Card(dash, "3").Panel4.Visible)
    End Sub
End Class
