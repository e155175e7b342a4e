Namespace Global.Telroro.Framework.Helpers.Common.Factories

    ''' <summary>
    ''' Creates the type that the entry with the key names in an XML file of the program's base directory.
    ''' </summary>
    Public Class ObjectFactory

        Public Shared Function CreateByKey(fileName As String, key As String, argument As Object) As Object
            Dim file = XDocument.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, fileName))
            Dim created = Type.GetType(file.Root.Elements.First(Function(entry) entry.@key = key).@type)
            If argument Is Nothing AndAlso created.GetConstructor(Type.EmptyTypes) IsNot Nothing Then Return Activator.CreateInstance(created)
            Return Activator.CreateInstance(created, {argument})
        End Function

    End Class

End Namespace
