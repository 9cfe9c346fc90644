''' <summary>
''' A window for editing distance, field-of-view width and height, and resolution, which writes each
''' edit into shared fields on main and lists one Camera control per row of database.ALL_Camera. Any
''' input change only switches Timer1 on. Its tick shows the mm-per-pixel value, calls calculate and
''' then switches the timer off, so changes made before the tick share one recalculation. calculate
''' rebuilds the list only when calculation.start returns True. Load sets the captions, copies the
''' stored values into the boxes and runs calculate once.
''' </summary>
Public Class dashLensCalculator

    Dim sLanguage As Integer
    Public wrong As System.Drawing.Color = Color.FromArgb(255, 200, 200)
    Dim ShowCamera As New System.Windows.Forms.UserControl
    Dim i As Integer

    Private Sub dashLensCalculator_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        SetLanguege()
        ' Setting each box's text fires its TextChanged handler and OneChange, so the value is
        ' parsed back into main and the timer starts.
        lcDistance.Text = main.distance2
        lcFovW.Text = main.fovW
        lcFovH.Text = main.fovH
        lcResolution.Text = main.resolution
        ' The values -1, 0 and 1 pick one of the three radio buttons. Any other value leaves none
        ' of them checked here.
        Select Case main.change_f
            Case -1 : lcChangeK.Checked = True
            Case 0 : lcChangeN.Checked = True
            Case 1 : lcChangeG.Checked = True
        End Select
        calculate()
    End Sub

    Private Sub SetLanguege()
        sLanguage = main.slanguage
        lcPanelHeader1.Text = String.Format("{0}", language.fdashLensCalculator(0))
        lcPanelHeader2.Text = String.Format("{0}", language.fdashLensCalculator(1))
        lcPanelHeader3.Text = String.Format("{0}", language.fdashLensCalculator(2))
        lcPanelHeader4.Text = String.Format("{0}", language.fdashLensCalculator(3))
        lcPanelTextFat1.Text = String.Format("{0}", language.fdashLensCalculator(4))
        lcPanelTextFat2.Text = String.Format("{0}", language.fdashLensCalculator(5))
        lcChangeK.Text = String.Format("{0}", language.fdashLensCalculator(6))
        lcChangeN.Text = String.Format("{0}", language.fdashLensCalculator(7))
        lcChangeG.Text = String.Format("{0}", language.fdashLensCalculator(8))
    End Sub


    Private Sub NumericText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lcDistance.KeyPress, lcFovW.KeyPress, lcFovH.KeyPress, lcResolution.KeyPress
        ' Only digits, control keys such as Backspace, and the comma used as the decimal separator
        ' get through. Text pasted into a box is not filtered by this handler.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "," Then
            e.Handled = True
        End If
    End Sub

    Private Sub calculate()
        ' The timer is switched on even when nothing is rebuilt, so Timer1_Tick must switch it off
        ' after calling this.
        Timer1.Enabled = True
        If calculation.start() Then
            ' Disposing the old cards frees their window handles.
            For n As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
                FlowLayoutPanel1.Controls(n).Dispose()
            Next
            FlowLayoutPanel1.Controls.Clear()
            showAll()
        End If

    End Sub

    Private Sub lcDistance_TextChanged(sender As Object, e As EventArgs) Handles lcDistance.TextChanged
        Try
            ' If converting the text throws, for example on an empty box, the Catch stores 0 and
            ' marks both the box and its label in the wrong color.
            main.distance2 = lcDistance.Text
            lcDistanceInfo.BackColor = Color.White
            lcDistance.BackColor = Color.White
        Catch ex As Exception
            main.distance2 = 0
            lcDistanceInfo.BackColor = wrong
            lcDistance.BackColor = wrong
        End Try
        
    End Sub

    Private Sub lcFovW_TextChanged(sender As Object, e As EventArgs) Handles lcFovW.TextChanged
        Try
            lcFovW.BackColor = Color.White
            lcFovWInfo.BackColor = Color.White
            ' A value below the minimum stores the minimum instead. With a minimum of 10, typing 5
            ' stores 10 and turns the box red, while the box still shows 5.
            If lcFovW.Text < database.lcFovW_min Then
                lcFovW.BackColor = wrong
                lcFovWInfo.BackColor = wrong
                main.fovW = database.lcFovW_min
            Else
                main.fovW = lcFovW.Text
            End If
        Catch ex As Exception
            main.fovW = 0
            lcFovW.BackColor = wrong
            lcFovWInfo.BackColor = wrong
        End Try

    End Sub

    Private Sub lcFovH_TextChanged(sender As Object, e As EventArgs) Handles lcFovH.TextChanged
        Try
            lcFovH.BackColor = Color.White
            lcFovHInfo.BackColor = Color.White
            ' The height box uses the same rules as the width box, with its own minimum.
            If lcFovH.Text < database.lcFovH_min Then
                lcFovH.BackColor = wrong
                lcFovHInfo.BackColor = wrong
                main.fovH = database.lcFovH_min
            Else
                main.fovH = lcFovH.Text
            End If
        Catch ex As Exception
            main.fovH = 0
            lcFovH.BackColor = wrong
            lcFovHInfo.BackColor = wrong
        End Try
    End Sub

    Private Sub lcResolution_TextChanged(sender As Object, e As EventArgs) Handles lcResolution.TextChanged
        Try
            main.resolution = lcResolution.Text
            lcResolution.BackColor = Color.White
            lcResolutionInfo.BackColor = Color.White
        Catch ex As Exception
            main.resolution = 0
            lcResolution.BackColor = wrong
            lcResolutionInfo.BackColor = wrong
        End Try
        
    End Sub


    Private Sub lcChangeK_CheckedChanged(sender As Object, e As EventArgs) Handles lcChangeK.CheckedChanged
        main.change_f = -1
    End Sub

    Private Sub lcChangeN_CheckedChanged(sender As Object, e As EventArgs) Handles lcChangeN.CheckedChanged
        main.change_f = 0
    End Sub

    Private Sub lcChangeG_CheckedChanged(sender As Object, e As EventArgs) Handles lcChangeG.CheckedChanged
        main.change_f = 1
    End Sub

    Public Sub OneChange() Handles lcFovW.TextChanged, CheckBox1.CheckedChanged, lcFovH.TextChanged, lcDistance.TextChanged, lcResolution.TextChanged, lcChangeK.CheckedChanged, lcChangeN.CheckedChanged, lcChangeG.CheckedChanged
        ' The timer is only switched on when it is off, so later changes join the pending tick and
        ' do not restart its interval.
        If Timer1.Enabled Then
        Else
            Timer1.Enabled = True
        End If

    End Sub


    Private Sub showAll()
        For Each row In database.ALL_Camera
            ' The ShowCamera field is reused and ends up holding the last card added. Each card's
            ' Name is set to its row id.
            ShowCamera = New Camera
            ShowCamera.Name = row.id
            FlowLayoutPanel1.Controls.Add(ShowCamera)
        Next

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim mmPerPx As Double = 0
        ' A resolution of 0 (an empty, zero or unreadable box) shows 0 instead of dividing;
        ' otherwise 20 Px/mm gives 1/20 = 0.05 mm/Px.
        If main.resolution <> 0 Then
            mmPerPx = Math.Round(1 / main.resolution, 6)
        End If
        lcResolution_now.Text = String.Format("= {0} mm/Px", mmPerPx)

        calculate()
        ' This must come after calculate, because calculate switches the timer back on.
        Timer1.Enabled = False
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 also triggers OneChange, so toggling it schedules a recalculation as well.
        main.Profi = CheckBox1.Checked
    End Sub
End Class
