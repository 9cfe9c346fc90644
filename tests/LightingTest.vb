''' <summary>
''' Checks that the lighting and lighting-colour dashboards, each opened by a Click on its header,
''' show pictures and texts for the chosen options. It also checks that they keep those choices
''' after the user opens the lens calculator and comes back. The dashboard is fetched again after
''' that round trip.
''' </summary>
Public Class LightingTest
    <Fact>
    Sub ShowsNumberedPicturesForTheChoicesAndKeepsThem()
        Dim form = Program.Start()
        Raise(form.mHeader2, "Click")
        Dim dash = Dashboard(Of dashLighting)(form)
        dash.lChoise1.SelectedIndex = 1
        ' With lBasic at index 0, lChoise1 index 1 leaves lChoisePanel hidden and names a single
        ' picture.
        Assert.False(dash.lChoisePanel.Visible)
        Assert.Equal("Bild 1: Dombeleuchtung", dash.lcInfo1.Text)
        dash.lBasic.SelectedIndex = 1
        dash.lChoise1.SelectedIndex = 0
        dash.lChoise2.SelectedIndex = 1
        Assert.True(dash.lChoisePanel.Visible)
        Assert.StartsWith("- Inspektion von glänzender Folie vor", dash.lExampleText.Text)
        Assert.Equal("Bild 1: Auflichtbeleuchtung / Bild 2: Koaxialbeleuchtung / Bild 3: Spiegelaufbau", dash.lcInfo1.Text)
        ' lcInfo1 numbers three pictures, matching the three controls added to FlowLayoutPanel1.
        Assert.Equal(3, dash.FlowLayoutPanel1.Controls.Count)
        Raise(form.mHeader1, "Click")
        Raise(form.mHeader2, "Click")
        dash = Dashboard(Of dashLighting)(form)
        Assert.Equal({1, 0, 1}, {dash.lBasic.SelectedIndex, dash.lChoise1.SelectedIndex, dash.lChoise2.SelectedIndex})
        Assert.Equal(3, dash.FlowLayoutPanel1.Controls.Count)
    End Sub

    <Fact>
    Sub FramesTheColoursShowsThePossibleOnesAndKeepsThem()
        Dim form = Program.Start()
        Raise(form.mHeader3, "Click")
        Dim dash = Dashboard(Of dashLightingColors)(form)
        Raise(dash.vRed, "Click")
        Raise(dash.hBlue, "Click")
        Assert.Equal({BorderStyle.None, BorderStyle.Fixed3D}, {dash.vWhite.BorderStyle, dash.vRed.BorderStyle})
        Assert.Equal({BorderStyle.None, BorderStyle.Fixed3D}, {dash.hWhite.BorderStyle, dash.hBlue.BorderStyle})
        ' Only the two framed colours get a box, in the order red then blue, and the text lists
        ' them the same way, one per line.
        Assert.Equal({Color.Red, Color.Blue}, dash.FlowLayoutPanel1.Controls.Cast(Of Control)().Select(Function(box) box.BackColor))
        Assert.Equal("Rot" & vbNewLine & "Blau" & vbNewLine, dash.lcMatrixText15.Text)
        Raise(form.mHeader1, "Click")
        Raise(form.mHeader3, "Click")
        dash = Dashboard(Of dashLightingColors)(form)
        Assert.Equal({BorderStyle.Fixed3D, BorderStyle.Fixed3D}, {dash.vRed.BorderStyle, dash.hBlue.BorderStyle})
        Assert.Equal(2, dash.FlowLayoutPanel1.Controls.Count)
    End Sub
End Class
