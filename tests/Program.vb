<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main form as a fresh process would, and drives it the way a user does.
''' </summary>
Module Program
    ''' <summary>
    ''' Shows a new default instance of main. The database tables are emptied first, since
    ''' main_Load fills them again.
    ''' </summary>
    Function Start() As main
        Global.pelmevex.My.MyProject.Forms.main = Nothing
        database.ALL_Camera.Clear()
        database.ALL_CMOUNT.Clear()
        database.ALL_COMPACT.Clear()
        database.ALL_COMPACT_Profi.Clear()
        database.ALL_Spacer.Clear()
        Dim form As main = Global.pelmevex.My.MyProject.Forms.main
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Raises one of the control's events (Click, Activated ...), as Windows does.
    ''' </summary>
    Sub Raise(control As Control, eventName As String)
        Dim method = control.GetType().GetMethod("On" & eventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        method.Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Waits for the lens calculator's timer tick, which recalculates after an edit.
    ''' </summary>
    Sub Recalculate(dash As dashLensCalculator)
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do While dash.Timer1.Enabled AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.False(dash.Timer1.Enabled)
    End Sub

    Function Dashboard(Of T As UserControl)(form As main) As T
        Return form.Controls.OfType(Of T)().Single()
    End Function

    Function Card(dash As dashLensCalculator, id As String) As Camera
        Return dash.FlowLayoutPanel1.Controls.OfType(Of Camera)().Single(Function(c) c.Name = id)
    End Function
End Module
