''' <summary>
''' Fills one camera card on load, using the control's Name as the key into the database's camera,
''' mount and spacer tables and the language table for captions. Computed values are rounded for
''' display, and the spacer and extra-part rows are hidden when the data shows none is needed. For
''' compact cameras, a later branch overwrites the distance and focal-length labels and hides the
''' product links. The product labels also act as links that open the database homepage with the
''' product text appended.
''' </summary>
Public Class Camera
    Private Sub Camera_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Filter index 0 decides whether the card is drawn grey with the "no" image or black with
        ' the "yes" image.
        If database.Filter(Me.Name, 0) = False Then
            Me.ForeColor = Color.DarkGray
            cHeader.Image = My.Resources.no
        Else
            Me.ForeColor = Color.Black
            cHeader.Image = My.Resources.yes
        End If

        cHeader.Text = String.Format("      {0}", database.ALL_Camera(Me.Name).discription)
        cTextFat1.Text = String.Format("{0}", language.fCamera(0))
        ' Math.Round with zero decimals uses banker's rounding, so 12.5 shows as 12 and 13.5 as
        ' 14.
        cCalculated1.Text = String.Format("d2: {0}mm", Math.Round(database.Camera(Me.Name, 11), 0))
        cCalculated1a.Text = String.Format("d0: {0}mm", Math.Round(database.Camera(Me.Name, 14), 0))
        cTextFat2.Text = String.Format("{0}", language.fCamera(1))
        cCalculated2.Text = String.Format("{0}mm", Math.Round(database.Camera(Me.Name, 19), 2))
        cTextFat3.Text = String.Format("{0}", language.fCamera(2))
        cCalculated3.Text = String.Format("{0}mm", Math.Round(database.Camera(Me.Name, 20), 2))
        cTextFat4.Text = String.Format("{0}", language.fCamera(3))
        cCalculated4.Text = String.Format("{0} Px/mm", Math.Round(database.Camera(Me.Name, 21), 2))
        cCalculated5.Text = String.Format("{0} mm/Px", Math.Round(database.Camera(Me.Name, 22), 2))
        ' Column 2 of the camera row indexes the mount table. The compact branch below replaces
        ' this text.
        cTextFat5.Text = String.Format("{0}: {1}mm", language.fCamera(4), database.ALL_CMOUNT(database.Camera(Me.Name, 2)).f_in_discription)

        cProduct1.Text = database.ALL_CMOUNT(database.Camera(Me.Name, 2)).discription
        ' A spacer size of zero or less hides the whole spacer panel instead of leaving its labels
        ' empty.
        If database.ALL_Spacer(database.Camera(Me.Name, 10)).sizee > 0 Then
            cTextFat6.Text = String.Format("{0}: {1}mm", language.fCamera(5), database.ALL_Spacer(database.Camera(Me.Name, 10)).sizee)
            cProduct2.Text = database.ALL_Spacer(database.Camera(Me.Name, 10)).discription
        Else
            Panel4.Visible = False
        End If
        If database.Camera(Me.Name, 15) > 0 Then
            cTextFat7.Text = String.Format("{0}", language.fCamera(6))
            ' Column 15 is used as a count, so a value of 2 shows "2x AO000399".
            cProduct3.Text = String.Format("{0}x AO000399", database.Camera(Me.Name, 15))
        Else
            Panel3.Visible = False
        End If

        ' This branch must come after the general fill because it overwrites those labels.
        If database.ALL_Camera(Me.Name).compact = True Then
            cCalculated1.Text = String.Format("d1: {0}mm", Math.Round(database.Camera(Me.Name, 13), 0))
            ' d0 here is column 13 plus 38. For example, 120.4 shows d1 as 120 and d0 as 158.
            cCalculated1a.Text = String.Format("d0: {0}mm", Math.Round(database.Camera(Me.Name, 13) + 38, 0))
            ' main.Profi picks which compact table supplies the focal length, still indexed by
            ' column 2.
            If main.Profi Then
                cTextFat5.Text = String.Format("{0}: {1} mm", language.fCamera(4), database.ALL_COMPACT_Profi(database.Camera(Me.Name, 2)).f_focal_length_Flyer)
            Else
                cTextFat5.Text = String.Format("{0}: {1} mm", language.fCamera(4), database.ALL_COMPACT(database.Camera(Me.Name, 2)).f_focal_length_Flyer)
            End If

            cProduct1.Visible = False
            cTextFat6.Visible = False
            cProduct2.Visible = False
            cTextFat7.Visible = False
            cProduct3.Visible = False
        End If

        ' The tooltips show the same address the click handlers open.
        ToolTip.SetToolTip(cProduct1, String.Format("{0}{1}", database.homepage, cProduct1.Text))
        ToolTip.SetToolTip(cProduct2, String.Format("{0}{1}", database.homepage, cProduct2.Text))
        ToolTip.SetToolTip(cProduct3, String.Format("{0}{1}", database.homepage, "AO000399"))

        ' CInt throws if Name is not numeric. Only the last camera in the list hides PictureBox4.
        If CInt(Me.Name) = database.ALL_Camera.Count - 1 Then
            PictureBox4.Hide()
        End If

    End Sub

    Private Sub cProduct1_Click(sender As Object, e As EventArgs) Handles cProduct1.Click
        ocWeb(cProduct1.Text)
    End Sub

    Private Sub cProduct2_Click(sender As Object, e As EventArgs) Handles cProduct2.Click
        ocWeb(cProduct2.Text)
    End Sub

    Private Sub cProduct3_Click(sender As Object, e As EventArgs) Handles cProduct3.Click
        ocWeb("AO000399")
    End Sub

    Private Sub ocWeb(product As String)
        ' Joins homepage and product text with no separator and passes the result to
        ' Process.Start.
        Process.Start(String.Format("{0}{1}", database.homepage, product))
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub cTextFat5_Click(sender As Object, e As EventArgs) Handles cTextFat5.Click

    End Sub
End Class
