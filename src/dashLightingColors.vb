''' <summary>
''' Lets the user pick a front and a back colour from five swatches, then shows the colours that
''' pairing yields next to a localized 5×5 table of every pairing. On load all texts come from
''' language.fdashLighting_Colors, and the selections stored in main.selectVorne and
''' main.selectHinten are restored. Each swatch click goes through vorne or hinten, which write the
''' index back to main, give the chosen swatch a 3D border and call Möglich. Möglich joins the two
''' indices into a two-digit key and rebuilds FlowLayoutPanel1 with one 30-pixel box per result
''' colour, each made by fill.
''' </summary>
Public Class dashLightingColors
    Dim sLanguage As Integer
    Private Sub dashLightingsfarben_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Texts are set before any redraw. vorne and hinten each call Möglich, so during vorne the
        ' back index is still the value main.selectHinten already holds; hinten then writes that
        ' same value back.
        SetLanguege()
        vorne(main.selectVorne)
        hinten(main.selectHinten)
        Möglich()
    End Sub
    ''' <summary>
    ''' Reads entries 0 to 20 of language.fdashLighting_Colors, so that array needs at least 21
    ''' entries or this throws an index error. Entries 0 to 4 are the colour names in swatch index
    ''' order, which is the same order used by vorne, hinten and Möglich.
    ''' </summary>
    Private Sub SetLanguege()
        sLanguage = main.slanguage
        ' Each colour text ends in a newline so the concatenated cells stack one name per line.
        Dim weiss As String = String.Format("{0}{1}", language.fdashLighting_Colors(0), vbNewLine) ' weiß
        Dim schwarz As String = String.Format("{0}{1}", language.fdashLighting_Colors(1), vbNewLine) ' schwarz
        Dim rot As String = String.Format("{0}{1}", language.fdashLighting_Colors(2), vbNewLine) ' rot
        Dim gruen As String = String.Format("{0}{1}", language.fdashLighting_Colors(3), vbNewLine) ' grün
        Dim blau As String = String.Format("{0}{1}", language.fdashLighting_Colors(4), vbNewLine) ' blau
        ' Entries 5 and 6 are joined into one two-line text, and it ends without a newline.
        Dim nichtZielfuehrend As String = String.Format("{0}{1}{2}", language.fdashLighting_Colors(5), vbNewLine, language.fdashLighting_Colors(6))
        ' No newline here, so alleMoeglich only works as a whole cell, never as a prefix.
        Dim alleMoeglich As String = String.Format("{0}", language.fdashLighting_Colors(7))

        lcPanelHeader1.Text = String.Format("{0}", language.fdashLighting_Colors(8))
        lcPanelHeader2.Text = String.Format("{0}", language.fdashLighting_Colors(9))
        lcPanelHeader3.Text = String.Format("{0}", language.fdashLighting_Colors(10))
        lcPaneltext1.Text = String.Format("{0}{1}{2}", language.fdashLighting_Colors(11), vbNewLine, language.fdashLighting_Colors(12))
        lcPaneltext2.Text = String.Format("{0}{1}{2}{3}{4}", language.fdashLighting_Colors(13), vbNewLine, language.fdashLighting_Colors(14), vbNewLine, language.fdashLighting_Colors(15))
        lcPaneltext3.Text = String.Format("{0}", language.fdashLighting_Colors(16))
        lcPanelTextFat1.Text = String.Format("{0}", language.fdashLighting_Colors(17))
        lcPanelTextFat2.Text = String.Format("{0}", language.fdashLighting_Colors(18))
        lcPanelTextFat3.Text = String.Format("{0}", language.fdashLighting_Colors(19))
        lcHeader1.Text = String.Format("{0}", language.fdashLighting_Colors(20))

        ' Fat1 to Fat5 and Fat6 to Fat10 each list the five colour names in swatch index order.
        lcMatrixTextFat1.Text = weiss
        lcMatrixTextFat2.Text = schwarz
        lcMatrixTextFat3.Text = rot
        lcMatrixTextFat4.Text = gruen
        lcMatrixTextFat5.Text = blau

        lcMatrixTextFat6.Text = weiss
        lcMatrixTextFat7.Text = schwarz
        lcMatrixTextFat8.Text = rot
        lcMatrixTextFat9.Text = gruen
        lcMatrixTextFat10.Text = blau

        ' The diagonal cells Text1, 7, 13, 19 and 25 always show nichtZielfuehrend.
        lcMatrixText1.Text = nichtZielfuehrend
        lcMatrixText2.Text = alleMoeglich

        ' Cell n lists the same colours that Möglich draws for front index (n-1)\5 and back index
        ' (n-1) Mod 5. For example, Text8 gives front 1 and back 2, so the key is "12", and that
        ' key draws white and red, matching weiss + rot.
        lcMatrixText3.Text = weiss + gruen + blau
        lcMatrixText4.Text = weiss + rot + blau
        lcMatrixText5.Text = weiss + rot + gruen

        lcMatrixText6.Text = alleMoeglich
        lcMatrixText7.Text = nichtZielfuehrend

        lcMatrixText8.Text = weiss + rot
        lcMatrixText9.Text = weiss + gruen
        lcMatrixText10.Text = weiss + blau

        lcMatrixText11.Text = weiss + gruen + blau
        lcMatrixText12.Text = weiss + rot
        lcMatrixText13.Text = nichtZielfuehrend

        lcMatrixText14.Text = rot + gruen
        lcMatrixText15.Text = rot + blau

        lcMatrixText16.Text = weiss + rot + blau
        lcMatrixText17.Text = weiss + gruen
        lcMatrixText18.Text = rot + gruen

        lcMatrixText19.Text = nichtZielfuehrend

        lcMatrixText20.Text = gruen + blau

        lcMatrixText21.Text = weiss + rot + gruen
        lcMatrixText22.Text = weiss + blau
        lcMatrixText23.Text = rot + blau
        lcMatrixText24.Text = gruen + blau
        lcMatrixText25.Text = nichtZielfuehrend

    End Sub

    Private Sub vWhite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vWhite.Click
        vorne(0)
    End Sub
    Private Sub vBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBlack.Click
        vorne(1)
    End Sub
    Private Sub vRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vRed.Click
        vorne(2)
    End Sub
    Private Sub vGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vGreen.Click
        vorne(3)
    End Sub
    Private Sub vBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vBlue.Click
        vorne(4)
    End Sub

    Private Sub hWhite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hWhite.Click
        hinten(0)
    End Sub
    Private Sub hBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hBlack.Click
        hinten(1)
    End Sub

    Private Sub hRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hRed.Click
        hinten(2)
    End Sub
    Private Sub hGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hGreen.Click
        hinten(3)
    End Sub
    Private Sub hBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hBlue.Click
        hinten(4)
    End Sub

    ''' <summary>
    ''' Handles a front selection. act is expected to be 0 to 4, and it is stored in main before the
    ''' redraw, because Möglich reads main, not act. All five borders are reset first so that at
    ''' most one swatch is marked. An out-of-range act leaves every swatch unmarked and the result
    ''' panel empty.
    ''' </summary>
    Private Sub vorne(ByVal act As Integer)
        main.selectVorne = act

        vWhite.BorderStyle = BorderStyle.None
        vBlack.BorderStyle = BorderStyle.None
        vRed.BorderStyle = BorderStyle.None
        vGreen.BorderStyle = BorderStyle.None
        vBlue.BorderStyle = BorderStyle.None

        Select Case act
            Case 0
                vWhite.BorderStyle = BorderStyle.Fixed3D
            Case 1
                vBlack.BorderStyle = BorderStyle.Fixed3D
            Case 2
                vRed.BorderStyle = BorderStyle.Fixed3D
            Case 3
                vGreen.BorderStyle = BorderStyle.Fixed3D
            Case 4
                vBlue.BorderStyle = BorderStyle.Fixed3D
        End Select
        Möglich()
    End Sub
    ''' <summary>
    ''' Handles a back selection in the same way as vorne, but stores the index in main.selectHinten
    ''' and marks the h swatches.
    ''' </summary>
    Private Sub hinten(ByVal act As Integer)
        main.selectHinten = act

        hWhite.BorderStyle = BorderStyle.None
        hBlack.BorderStyle = BorderStyle.None
        hRed.BorderStyle = BorderStyle.None
        hGreen.BorderStyle = BorderStyle.None
        hBlue.BorderStyle = BorderStyle.None

        Select Case act
            Case 0
                hWhite.BorderStyle = BorderStyle.Fixed3D
            Case 1
                hBlack.BorderStyle = BorderStyle.Fixed3D
            Case 2
                hRed.BorderStyle = BorderStyle.Fixed3D
            Case 3
                hGreen.BorderStyle = BorderStyle.Fixed3D
            Case 4
                hBlue.BorderStyle = BorderStyle.Fixed3D
        End Select
        Möglich()
    End Sub
    Private Sub Möglich()

        ' & turns both Integers into text and joins them, so front 2 and back 3 give "23". An
        ' index outside 0 to 4 gives a key that no Case matches, such as "05", "010" or "-10", so
        ' the panel stays empty.
        Dim kombi As String = main.selectVorne & main.selectHinten


        ' zeichnet die Kombifarben
        For n As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            FlowLayoutPanel1.Controls(n).Dispose()
        Next
        FlowLayoutPanel1.Controls.Clear()
        ' The table is symmetric: swapping front and back always draws the same colours, for
        ' example "02" and "20" both draw white, green and blue.
        Select Case kombi
            ' When both indices are equal, one borderless grey "k" box is drawn in place of any
            ' colours, matching the nichtZielfuehrend cells on the table diagonal.
            Case "00"
                ' weiß weiß
                fill("k")
            ' When one side is black and the other white, all five colours are drawn, matching the
            ' alleMoeglich cells Text2 and Text6.
            Case "01"
                'weiß schwarz
                fill("w")
                fill("s")
                fill("r")
                fill("g")
                fill("b")
            Case "02"
                ' weiss rot
                fill("w")
                fill("g")
                fill("b")
            Case "03"
                ' weiss grün
                fill("w")
                fill("r")
                fill("b")
            Case "04"
                ' weiss blau
                fill("w")
                fill("r")
                fill("g")

            Case "10"
                ' schwarz weiss
                fill("w")
                fill("s")
                fill("r")
                fill("g")
                fill("b")
            Case "11"
                ' schwarz schwarz
                fill("k")
            Case "12"
                ' schwarz rot
                fill("w")
                fill("r")
            Case "13"
                ' schwarz grün
                fill("w")
                fill("g")
            Case "14"
                ' schwarz blau
                fill("w")
                fill("b")

            Case "20"
                ' rot weiss
                fill("w")
                fill("g")
                fill("b")
            Case "21"
                ' rot schwarz
                fill("w")
                fill("r")
            Case "22"
                ' rot rot
                fill("k")
            Case "23"
                ' rot grün
                fill("r")
                fill("g")
            Case "24"
                ' rot blau
                fill("r")
                fill("b")

            Case "30"
                ' grün weiss
                fill("w")
                fill("r")
                fill("b")
            Case "31"
                ' grün schwarz
                fill("w")
                fill("g")
            Case "32"
                ' grün rot
                fill("r")
                fill("g")
            Case "33"
                ' grün grün
                fill("k")
            Case "34"
                ' grün blau
                fill("g")
                fill("b")

            Case "40"
                ' blau weiss
                fill("w")
                fill("r")
                fill("g")
            Case "41"
                ' blau schwarz
                fill("w")
                fill("b")
            Case "42"
                'blau rot
                fill("r")
                fill("b")
            Case "43"
                'blau grün
                fill("g")
                fill("b")
            Case "44"
                ' blau blau
                fill("k")
        End Select


    End Sub

    ''' <summary>
    ''' Appends one swatch to FlowLayoutPanel1, so the boxes appear in the order Möglich calls fill.
    ''' Every box starts with a Fixed3D border. Only "k" removes that border and uses grey
    ''' 238,238,238. A letter not listed here keeps the default BackColor but still gets the border.
    ''' </summary>
    Private Sub fill(ByVal col As String)
        Dim box As New Windows.Forms.PictureBox()
        box.BorderStyle = BorderStyle.Fixed3D

        Select Case col
            Case "k"
                box.BackColor = Color.FromArgb(238, 238, 238)
                box.BorderStyle = BorderStyle.None
            Case "w"
                box.BackColor = Color.White
            Case "s"
                box.BackColor = Color.FromArgb(64, 64, 64)
            Case "r"
                box.BackColor = Color.Red
            Case "g"
                box.BackColor = Color.Lime
            Case "b"
                box.BackColor = Color.Blue
        End Select
        ' The size is fixed at 30×30, so the panel's flow layout decides how many boxes fit on one
        ' row.
        box.Width = 30
        box.Height = 30

        FlowLayoutPanel1.Controls.Add(box)

    End Sub

End Class
