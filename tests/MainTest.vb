''' <summary>
''' Covers language switching of the headers and the open dashboard, text lookup by language id, the
''' debug dashboard behind the version label and the border's reaction to activation. Each test runs
''' on a freshly started form.
''' </summary>
Public Class MainTest
    <Fact>
    Sub SwitchesHeadersAndTheOpenDashboardToEnglishAndBack()
        Dim form = Program.Start()
        Dim german = Dashboard(Of dashLensCalculator)(form)
        form.EnglishToolStripMenuItem.PerformClick()
        Dim english = Dashboard(Of dashLensCalculator)(form)
        ' Switching language replaces the dashboard with a new instance, so the German reference
        ' is stale.
        Assert.NotSame(german, english)
        Assert.Equal({"EN", "lens calculator", "illumination colors"}, {form.navLanguageSelected.Text, form.mHeader1.Text, form.mHeader3.Text})
        Assert.Equal("required distance D", english.lcPanelHeader1.Text)
        Assert.Equal("spacer: 10mm", Card(english, "1").cTextFat6.Text)
        form.DeutschToolStripMenuItem.PerformClick()
        Assert.Equal({"DE", "Objektivrechner"}, {form.navLanguageSelected.Text, form.mHeader1.Text})
        Assert.Equal("Gewünschte Entfernung D", Dashboard(Of dashLensCalculator)(form).lcPanelHeader1.Text)
    End Sub

    <Fact>
    Sub LooksUpTextsByLanguageAndMarksAnUnknownId()
        Dim form = Program.Start()
        Assert.Equal("Zwischenring", language.fCamera(5))
        ' slanguage 1 selects English for language.fCamera, and an id without text returns the "
        ' </error>" marker.
        form.slanguage = 1
        Assert.Equal("spacer", language.fCamera(5))
        Assert.Equal(" </error>", language.fCamera(7))
    End Sub

    <Fact>
    Sub VersionOpensTheDebugDashboardOnlyInDebugMode()
        Dim form = Program.Start()
        Raise(form.fooVersion, "Click")
        Assert.Empty(form.Controls.OfType(Of dashDebug)())
        form.sDebug = True
        Raise(form.fooVersion, "Click")
        Dashboard(Of dashDebug)(form)
        ' Opening the debug dashboard takes the ipfred highlight off mHeader1.
        Assert.Equal(Color.Black, form.mHeader1.ForeColor)
    End Sub

    <Fact>
    Sub BorderFollowsActivation()
        Dim form = Program.Start()
        ' Deactivation greys the top and left border, and Activated restores ipfred.
        Raise(form, "Deactivate")
        Assert.Equal({Color.Gray, Color.Gray}, {form.borderTop.BackColor, form.borderLeft.BackColor})
        Raise(form, "Activated")
        Assert.Equal({form.ipfred, form.ipfred}, {form.borderTop.BackColor, form.borderLeft.BackColor})
    End Sub
End Class
