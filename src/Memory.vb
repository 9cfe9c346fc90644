Public Class Memory
    ''' <summary>
    ''' Frees what disposed dashboard controls and a finished calculation leave behind: a full
    ''' collection, then the pending finalizers, then a second collection for what they released.
    ''' The callers pass an empty string; it is not read.
    ''' </summary>
    Public Shared Sub MemoryFlush(ByVal process As String)
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
    End Sub
End Class
