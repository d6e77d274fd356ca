Option Strict On
Namespace DebenuPDFLibraryDLL1212
Partial Friend Class ShutdownRegistry
    ''' <summary>
    ''' Instance IDs, kept in the order they were registered.
    ''' </summary>
    Private shutDownList As New List(Of Integer)

    Public Sub RegisterForShutdown(ByVal instanceID As Integer)
        ' There is no duplicate check, so registering an ID twice stores it twice.
        shutDownList.Add(instanceID)
    End Sub
End Class
End Namespace
