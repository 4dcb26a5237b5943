Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>Finds a print format, a class that implements IISPrint, by its class name.</summary>
    Public Class ISFormatFactory

        ''' <summary>A new instance of the print format of that name, such as "BrideRia".</summary>
        Public Shared Function PlugFormat(name As String) As IISPrint
            Dim format As Type = GetType(IISPrint).Assembly.GetTypes().FirstOrDefault(
                Function(t) t.Name = name AndAlso GetType(IISPrint).IsAssignableFrom(t))
            If format Is Nothing Then Throw New ArgumentException("No print format is named " & name & ".")
            Return CType(Activator.CreateInstance(format), IISPrint)
        End Function

    End Class

End Namespace
