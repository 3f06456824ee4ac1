''' <summary>
''' All tests share the program's default windows, so they run in one collection. At its end the
''' main window and both logs are left alive: the program's windows reach them while they are
''' finalized, and a window made on the finalizer thread would fail.
''' </summary>
<CollectionDefinition("Windows")>
Public Class WindowsCollection
    Implements ICollectionFixture(Of WindowsLeftOpen)
End Class

Public Class WindowsLeftOpen
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseDefaultForms()
        For Each window As Form In {MainWindow, VoiceTalk.My.MyProject.Forms.CallLog, VoiceTalk.My.MyProject.Forms.StatusLog}
            GC.SuppressFinalize(window)
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class
