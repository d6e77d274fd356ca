''' <summary>
''' Checks that ShutdownRegistry stores IDs in call order with repeats kept, and that
''' ModulAPIPublic's public fields start at their type defaults.
''' </summary>
Public Class Tests
    <Fact>
    Sub RegisterForShutdownKeepsOrderAndRepeats()
        Dim registry As New mironex.DebenuPDFLibraryDLL1212.ShutdownRegistry
        For Each id In {7, 3, 7}
            registry.RegisterForShutdown(id)
        Next
        ' Reads the private field by its name, so renaming shutDownList breaks this test.
        Dim ids As List(Of Integer) = registry.GetType().GetField("shutDownList", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(registry)
        Assert.Equal({7, 3, 7}, ids)
    End Sub

    <Fact>
    Sub ModuleFieldsStartUnset()
        For Each field In GetType(mironex.ModulAPIPublic).GetFields()
            ' Value-type fields are compared with a freshly created default instance, and
            ' reference fields with Nothing.
            Assert.Equal(If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing), field.GetValue(Nothing))
        Next
    End Sub
End Class
