''' <summary>
''' Shows a lighting-setup guide: a basic list and two option lists pick a combination, and the
''' matching pictures are rebuilt in FlowLayoutPanel1 with a numbered caption line. Load first fills
''' the lists and labels with texts from language.fdashLighting. It then restores the last
''' selections from main, and each selection handler writes its choice back there. Every route ends
''' in change, which hides the second option for some combinations and maps the three indexes to one
''' or more setPicture calls. setPicture carries InfoText and InfoBild across consecutive calls, so
''' the first call for a combination passes True to reset them.
''' </summary>
Public Class dashLighting
    'to strings
    Dim sLanguage As Integer

    'content
    Dim InfoText As String
    ''' <summary>
    ''' Running picture number used in the caption; it is reset to 1 when the panel is cleared and
    ''' raised after each added picture.
    ''' </summary>
    Dim InfoBild As Integer

    Private Sub dashLighting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Texts are set before the stored indexes are restored, so the items already hold their
        ' captions. Setting an index raises that list's SelectedIndexChanged handler only when the
        ' value changes, and that handler also runs change.
        SetLanguege()

        'default
        lBasic.SelectedIndex = main.choisebasic
        lChoise1.SelectedIndex = main.choise1
        lChoise2.SelectedIndex = main.choise2

        ' This final redraw covers the case where none of the handlers fired because every
        ' restored index equalled the current one.
        Call change()
    End Sub

    Private Sub SetLanguege()
        sLanguage = main.slanguage
        'setLanguege
        lBasic.Items(0) = String.Format("{0}", language.fdashLighting(0))
        lBasic.Items(1) = String.Format("{0}", language.fdashLighting(1))
        lBasic.Items(2) = String.Format("{0}", language.fdashLighting(2))

        lcPanelHeader1.Text = String.Format("{0}", language.fdashLighting(3))
        lcPaneltext1.Text = String.Format("{0}", language.fdashLighting(4))
        lcMatrixTextFat1.Text = String.Format("{0}", language.fdashLighting(5))

        ' Option texts depend on the basic case. If no basic entry is selected yet (-1), no case
        ' matches and the option lists keep their current items.
        Call SetLanguegeCalculated(lBasic.SelectedIndex)

        lcHeader1.Text = String.Format("{0}", language.fdashLighting(6))

        Call change()
    End Sub

    ''' <summary>
    ''' Each basic case (0 to 2) overwrites both items of both option lists, their captions and the
    ''' example text with its own block of language entries. Case 2 gives both option lists entries
    ''' 17 and 18, which case 1 uses only for the second list.
    ''' </summary>
    Private Sub SetLanguegeCalculated(basic As Integer)

        Select Case basic
            Case 0
                lChoise1.Items(0) = String.Format("{0}", language.fdashLighting(7))
                lChoise1.Items(1) = String.Format("{0}", language.fdashLighting(8))

                lChoise2.Items(0) = String.Format("{0}", language.fdashLighting(9))
                lChoise2.Items(1) = String.Format("{0}", language.fdashLighting(10))

                lChoiseText1.Text = String.Format("{0}", language.fdashLighting(11))
                lChoiseText2.Text = String.Format("{0}", language.fdashLighting(12))

                lExampleText.Text = String.Format("{0}{1}{2}", language.fdashLighting(13), vbNewLine, language.fdashLighting(14))
            Case 1
                lChoise1.Items(0) = String.Format("{0}", language.fdashLighting(15))
                lChoise1.Items(1) = String.Format("{0}", language.fdashLighting(16))

                lChoise2.Items(0) = String.Format("{0}", language.fdashLighting(17))
                lChoise2.Items(1) = String.Format("{0}", language.fdashLighting(18))

                lChoiseText1.Text = String.Format("{0}", language.fdashLighting(19))
                lChoiseText2.Text = String.Format("{0}", language.fdashLighting(20))

                ' Format slot 0 is the line break, so slots 1 to 4 become four separate lines.
                lExampleText.Text = String.Format("{1}{0}{2}{0}{3}{0}{4}", vbNewLine, language.fdashLighting(21), language.fdashLighting(22), language.fdashLighting(23), language.fdashLighting(24))
            Case 2
                lChoise1.Items(0) = String.Format("{0}", language.fdashLighting(17))
                lChoise1.Items(1) = String.Format("{0}", language.fdashLighting(18))

                lChoise2.Items(0) = String.Format("{0}", language.fdashLighting(17))
                lChoise2.Items(1) = String.Format("{0}", language.fdashLighting(18))

                lChoiseText1.Text = String.Format("{0}", language.fdashLighting(25))
                lChoiseText2.Text = String.Format("{0}", language.fdashLighting(26))

                lExampleText.Text = String.Format("{1}{0}{2}{0}{3}{0}{4}{0}{5}{0}{6}", vbNewLine, language.fdashLighting(27), language.fdashLighting(28), language.fdashLighting(29), language.fdashLighting(30), language.fdashLighting(31), language.fdashLighting(32))
        End Select

    End Sub

    Private Sub setPicture(pic As Integer, Optional res As Boolean = False)
        ' With res True the panel is emptied and the caption numbering restarts; with False the
        ' new picture is appended after the existing ones.
        If res = True Then
            ' Each box holds its own copy of the resource bitmap, so both are disposed.
            For n As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
                FlowLayoutPanel1.Controls(n).BackgroundImage.Dispose()
                FlowLayoutPanel1.Controls(n).Dispose()
            Next
            FlowLayoutPanel1.Controls.Clear()
            InfoText = ""
            InfoBild = 1
        End If

        If InfoText <> "" Then
            InfoText = InfoText & " / "
        End If

        Dim Pb As New PictureBox
        Dim Comment As String
        Select Case pic
            Case 0
                'Auflichtbeleuchtung
                Pb.BackgroundImage = My.Resources.auflichtbeleuchtung
                Comment = String.Format("{0}", language.fdashLighting(33))
            Case 1
                'Direktes Auflicht
                Pb.BackgroundImage = My.Resources.direktes_auflicht
                Comment = String.Format("{0}", language.fdashLighting(34))
            Case 2
                'domebeleuchtung
                Pb.BackgroundImage = My.Resources.domebeleuchtung
                Comment = String.Format("{0}", language.fdashLighting(35))
            Case 3
                'dunkelfeld
                Pb.BackgroundImage = My.Resources.dunkelfeld
                Comment = String.Format("{0}", language.fdashLighting(36))
            Case 4
                'durchlicht
                Pb.BackgroundImage = My.Resources.durchlicht
                Comment = String.Format("{0}", language.fdashLighting(37))
            Case 5
                'koaxialbeleuchtung
                Pb.BackgroundImage = My.Resources.koaxialbeleuchtung
                Comment = String.Format("{0}", language.fdashLighting(38))
            Case 6
                'spiegelaufbau
                Pb.BackgroundImage = My.Resources.spiegelaufbau
                Comment = String.Format("{0}", language.fdashLighting(39))
            ' An unknown pic still adds an empty box, and the caption gets an error marker.
            Case Else
                Comment = "</error>"

        End Select
        ' Example: a first call with res True yields "<entry 40> 1: <comment>". A following call
        ' appends " / <entry 40> 2: <comment>", because InfoBild was raised to 2 after the first
        ' call.
        InfoText = String.Format("{0}{1} {2}: {3}", InfoText, language.fdashLighting(40), InfoBild, Comment)
        ' Every box gets the same fixed size, and ImageLayout.Center shows the bitmap unscaled in
        ' its middle.
        Pb.Width = 313
        Pb.Height = 165
        Pb.BorderStyle = BorderStyle.FixedSingle
        Pb.BackgroundImageLayout = ImageLayout.Center
        Pb.BackColor = Color.White

        FlowLayoutPanel1.Controls.Add(Pb)
        InfoBild += 1
        lcInfo1.Text = InfoText
    End Sub

    ''' <summary>
    ''' The choice is stored in main so it is restored on the next load. The option texts are
    ''' refilled before redrawing because they depend on the basic case.
    ''' </summary>
    Private Sub lBasic_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lBasic.SelectedIndexChanged
        'default
        main.choisebasic = lBasic.SelectedIndex

        'do
        Call SetLanguegeCalculated(lBasic.SelectedIndex)

        Call change()
    End Sub

    Private Sub lChoise1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lChoise1.SelectedIndexChanged
        'default
        main.choise1 = lChoise1.SelectedIndex

        Call change()
    End Sub

    Private Sub lChoise2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lChoise2.SelectedIndexChanged
        'default
        main.choise2 = lChoise2.SelectedIndex

        Call change()
    End Sub

    ''' <summary>
    ''' The integer indexes are concatenated into string keys. For example, basic 2 with option 0
    ''' gives "20".
    ''' </summary>
    Private Sub change()
        'hide second lighting
        Select Case lBasic.SelectedIndex & lChoise1.SelectedIndex
            Case "01"
                lChoisePanel.Visible = False
                ' For these keys the second option is hidden and forced to 0. If that changes
                ' lChoise2, its handler stores 0 in main and runs change once more, where the
                ' index is already 0 and no further event fires.
                lChoise2.SelectedIndex = 0

            Case "11"
                lChoisePanel.Visible = False
                lChoise2.SelectedIndex = 0

            Case "20"
                lChoisePanel.Visible = False
                lChoise2.SelectedIndex = 0
            Case Else
                lChoisePanel.Visible = True
        End Select

        'insert pictureboxes
        Select Case lBasic.SelectedIndex & lChoise1.SelectedIndex & lChoise2.SelectedIndex
            ' The three indexes form the key; for example, 1, 0 and 1 give "101", which shows
            ' pictures 0, 5 and 6. A key without a case, including one containing -1 from an empty
            ' selection, leaves the panel as it was.
            Case "000"
                Call setPicture(0, True)

            Case "010"
                Call setPicture(2, True)

            Case "001"
                Call setPicture(0, True)
                Call setPicture(4, False)

            Case "100"
                Call setPicture(5, True)
                Call setPicture(6, False)

            Case "110"
                Call setPicture(5, True)

            Case "101"
                Call setPicture(0, True)
                Call setPicture(5, False)
                Call setPicture(6, False)

            Case "200"
                Call setPicture(4, True)

            Case "210"
                Call setPicture(4, True)
                Call setPicture(5, False)
                Call setPicture(6, False)

            ' Basic 2 reaches option 2 index 1 only with option 1 at index 1, since the key "20"
            ' forces option 2 back to 0.
            Case "211"
                Call setPicture(0, True)
                Call setPicture(3, False)
        End Select
    End Sub
End Class
