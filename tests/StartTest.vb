''' <summary>
''' Checks the state right after start: a borderless form with its title and German headers, and the
''' lens calculator open with its header in ipfred. It also checks the four camera cards in order
''' "0" to "3" and the footer tooltips taken from database.
''' </summary>
Public Class StartTest
    <Fact>
    Sub OpensTheLensCalculatorInGerman()
        Dim form = Program.Start()
        Dim dash = Dashboard(Of dashLensCalculator)(form)
        Assert.Equal("Opti-Check Toolbox", form.Text)
        Assert.Equal(FormBorderStyle.None, form.FormBorderStyle)
        Assert.Equal({"Objektivrechner", "Beleuchtung", "Beleuchtungsfarben"}, {form.mHeader1.Text, form.mHeader2.Text, form.mHeader3.Text})
        Assert.Equal(form.ipfred, form.mHeader1.ForeColor)
        Assert.Equal(Color.Black, form.mHeader2.ForeColor)
        Assert.Equal({"0", "1", "2", "3"}, dash.FlowLayoutPanel1.Controls.OfType(Of Camera)().Select(Function(c) c.Name))
        Assert.Equal(database.homepage, form.ToolTip.GetToolTip(form.fooHomapge))
        Assert.Equal(database.mail, form.ToolTip.GetToolTip(form.fooEmail))
    End Sub
End Class
