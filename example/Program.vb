Module Program
    Sub Main(args As String())
        Dim registry As New mironex.DebenuPDFLibraryDLL1212.ShutdownRegistry
        For Each id In args
            registry.RegisterForShutdown(CInt(id))
        Next
        Dim ids As List(Of Integer) = registry.GetType().GetField("shutDownList", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(registry)
        Console.WriteLine(String.Join(" ", ids))
    End Sub
End Module
