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
    ''' Raises the control's Click event, as a mouse click does.
    ''' </summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Function Dashboard(Of T As UserControl)(form As main) As T
        Return form.Controls.OfType(Of T)().Single()
    End Function
End Module
