''' <summary>
''' Main window that shows one dashboard user control at a time under a row of three headers. It
''' also colours its border by focus, lets the header drag the borderless window, and switches the
''' interface language. On load it shows dashboard 0, or the debug dashboard if Ctrl+Alt+Shift are
''' held. It then runs database.Create and language.Create, and calls SetLanguege, which rewrites
''' the header texts and rebuilds the current dashboard through dashChange. Hovering the language
''' area opens a menu, and the MousePos timer hides that menu once the cursor leaves a fixed client
''' rectangle.
''' </summary>
Public Class main
    '############### Variables ###############
    '##################################################
    Public ipfred As Color = Color.FromArgb(226, 0, 26)
    Public slanguage As Integer
    Public sDebug As Boolean
    ''' <summary>
    ''' These fields are read once when the form instance is constructed, which happens before
    ''' main_Load calls database.Create.
    ''' </summary>
    Public distance2 As Double = database.distance2
    Public fovH As Double = database.fovH
    Public fovW As Double = database.fovW
    Public resolution As Double = database.resolution
    Public change_f As Integer = database.change_f
    Public Profi As Boolean = database.Profi
    Public choisebasic As Integer
    Public choise1 As Integer
    Public choise2 As Integer
    Public selectVorne As Integer
    Public selectHinten As Integer
    ''' <summary>
    ''' Starts as an empty placeholder so the first dashChange call has an object to dispose.
    ''' </summary>
    Private dashMain As UserControl = New UserControl
    ''' <summary>
    ''' Starts at 99999, which matches none of the cases 0 to 3, so the first dashChange call always
    ''' builds a control.
    ''' </summary>
    Private dashAc As Integer = 99999
    Private Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Integer
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Object) As Integer

    Const HTCAPTION As Short = &H2
    Const WM_NCLBUTTONDOWN As Short = &HA1
    Const WM_SYSCOMMAND As Short = &H112

    '############### Form_load ###############
    '##################################################
    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dashChange(0)
        ' Holding all three modifier keys while the form loads turns on debug mode.
        If My.Computer.Keyboard.AltKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = True And My.Computer.Keyboard.CtrlKeyDown = True Then
            sDebug = True
            navLogo.BackgroundImage = My.Resources.debug
            ' SetLanguege later rebuilds whatever dashAc holds, so the debug dashboard stays the
            ' one shown after load.
            Call dashChange(3)
            fooVersion.Text = "debug"
            fooVersion.Cursor = Cursors.Hand
        End If
        ' Both objects must be created before SetLanguege, which reads language.fMain.
        database.Create()
        language.Create()
        ToolTip.SetToolTip(fooHomapge, database.homepage)
        ToolTip.SetToolTip(fooEmail, database.mail)
        SetLanguege()
    End Sub


    '############### Form Exit ###############
    '##################################################
    Private Sub main_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        setFocusColor(False)
    End Sub
    Private Sub main_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        setFocusColor(True)
    End Sub
    ''' <summary>
    ''' The four border panels use the red brand colour while the form has focus and grey when it
    ''' does not.
    ''' </summary>
    Private Sub setFocusColor(active As Boolean)
        Dim colorPelmevex As Color
        If active = True Then
            colorPelmevex = ipfred
        Else
            colorPelmevex = Color.Gray
        End If
        borderTop.BackColor = colorPelmevex
        borderRight.BackColor = colorPelmevex
        borderBot.BackColor = colorPelmevex
        borderLeft.BackColor = colorPelmevex
    End Sub

    '############### Header ###############
    '##################################################
    Private Sub Header_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles navPanel.MouseDown, Panel5.MouseDown, navLogo.MouseDown
        ' Releasing the capture and then sending a non-client left-button-down with HTCAPTION
        ' makes Windows treat the press as a title-bar press, so it starts its own window move.
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    '############### Dashboards ###############
    '##################################################
    Private Sub dashChange(dashActiv As Integer, Optional redraw As Boolean = False)
        ' A rebuild happens only on a new index, unless redraw is True; SetLanguege passes True to
        ' rebuild the same dashboard.
        If dashActiv <> dashAc Or redraw = True Then
            ' The old control is disposed before a new one replaces it, so only one dashboard
            ' stays alive.
            dashMain.Dispose()
            Memory.MemoryFlush("")

            dashAc = dashActiv
            ' All headers are reset to black first, so only the active header ends up red; case 3
            ' (debug) highlights none.
            mHeader1.ForeColor = Color.Black
            mHeader2.ForeColor = Color.Black
            mHeader3.ForeColor = Color.Black

            Select Case dashActiv
                Case 0
                    dashMain = New dashLensCalculator
                    mHeader1.ForeColor = ipfred
                Case 1
                    dashMain = New dashLighting
                    mHeader2.ForeColor = ipfred
                Case 2
                    dashMain = New dashLightingColors
                    mHeader3.ForeColor = ipfred
                Case 3
                    dashMain = New dashDebug
            End Select
            ' The new control is placed at the position of the dashAnchor control and then added
            ' to the form's controls.
            dashMain.Location = dashAnchor.Location
            dashMain.TabIndex = 0
            Controls.Add(dashMain)
        End If
    End Sub
    Private Sub navObjektivrechner_Click(sender As Object, e As EventArgs) Handles mHeader1.Click
        dashChange(0)
    End Sub
    Private Sub navBeleuchtung_Click(sender As Object, e As EventArgs) Handles mHeader2.Click
        dashChange(1)
    End Sub
    Private Sub navBeleuchtungsfarben_Click(sender As Object, e As EventArgs) Handles mHeader3.Click
        dashChange(2)
    End Sub

    '############### Fußinfos ###############
    '#############################################################
    Private Sub fooVersion_KeyDown(sender As Object, e As KeyEventArgs) Handles fooVersion.KeyDown

    End Sub
    Private Sub navHide_Click(sender As Object, e As EventArgs) Handles navHide.Click
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub navExit_Click(sender As Object, e As EventArgs) Handles navExit.Click
        Application.Exit()
    End Sub
    Private Sub fooEmail_Click(sender As Object, e As EventArgs) Handles fooEmail.Click
        System.Diagnostics.Process.Start(database.mail)
    End Sub
    Private Sub fooHomapge_Click(sender As Object, e As EventArgs) Handles fooHomapge.Click
        System.Diagnostics.Process.Start(database.homepage)
    End Sub

    '############### Sprache ###############
    '#############################################################
    Private Sub SetLanguege()
        ' The header texts come from entries 0 to 2 of language.fMain, matching dashboards 0 to 2.
        mHeader1.Text = $"{language.fMain(0)}"
        mHeader2.Text = $"{language.fMain(1)}"
        mHeader3.Text = $"{language.fMain(2)}"

        ' Rebuilding the current dashboard gives the new control a chance to pick up the changed
        ' language.
        dashChange(dashAc, True)
    End Sub
    Private Sub navLanguage_MouseHover(sender As Object, e As EventArgs) Handles navLanguage.MouseHover, navLanguageArrow.MouseHover, navLanguageGlobe.MouseHover, navLanguageSelected.MouseHover
        ' Each hover or move restarts the timer and reopens the menu 25 pixels below navLanguage.
        MousePos.Start()
        setLanguage.Show(navLanguage, New Point(0, 25))
    End Sub
    Private Sub navLanguage_MouseMove(sender As Object, e As EventArgs) Handles navLanguage.MouseMove, navLanguageArrow.MouseMove, navLanguageGlobe.MouseMove, navLanguageSelected.MouseMove
        MousePos.Start()
        setLanguage.Show(navLanguage, New Point(0, 25))
    End Sub
    ''' <summary>
    ''' Hides the menu and stops the timer once the cursor leaves the area x 230 to 350 and y 24 to
    ''' 103. For example, a cursor at y = 110 is past 55 + 48 = 103, so the menu closes.
    ''' </summary>
    Private Sub MousePos_Tick(sender As Object, e As EventArgs) Handles MousePos.Tick
        Dim xPos As Integer = PointToClient(MousePosition).X
        Dim yPos As Integer = PointToClient(MousePosition).Y
        ' The value is two menu rows of 24 pixels each.
        Dim languageMenuHeight As Integer = 24 * 2
        If yPos < 24 Or yPos > 55 + languageMenuHeight Then
            setLanguage.Hide()
            MousePos.Stop()
        End If
        If xPos < 230 Or xPos > 350 Then
            setLanguage.Hide()
            MousePos.Stop()
        End If
    End Sub
    Private Sub DeutschToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeutschToolStripMenuItem.Click
        ' Nothing happens if the language is already selected, which avoids a needless rebuild of
        ' the dashboard.
        If slanguage <> 0 Then
            slanguage = 0
            navLanguageSelected.Text = "DE"
            SetLanguege()
        End If
    End Sub
    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click
        If slanguage <> 1 Then
            slanguage = 1
            navLanguageSelected.Text = "EN"
            SetLanguege()
        End If
    End Sub

    Private Sub navLanguageSelected_MouseMove(sender As Object, e As MouseEventArgs) Handles navLanguageSelected.MouseMove

    End Sub

    Private Sub fooVersion_Click(sender As Object, e As EventArgs) Handles fooVersion.Click
        ' The version label reopens the debug dashboard only when debug mode was turned on at
        ' load.
        If sDebug = True Then
            dashChange(3)
        End If
    End Sub

    Private Sub navLanguageSelected_Click(sender As Object, e As EventArgs) Handles navLanguageSelected.Click

    End Sub
End Class
