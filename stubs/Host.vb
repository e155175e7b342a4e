''' <summary>
''' Stand-in for the host program of this library: its start and the screens that Tests.xml names.
''' </summary>
Module Host

    Sub Main(args As String())
        TestCases.CreateRunForm(Array.ConvertAll(args, AddressOf Guid.Parse)).Show()
        Application.Run(TestCases.CreateListForm())
    End Sub

End Module

Public Class ListForm
    Inherits Form

End Class

Public Class ArgumentForm
    Inherits Form

    Public Sub New(argument As Object)
        Tag = argument
        Text = If(TypeOf argument Is Guid(), String.Join(" ", CType(argument, Guid())), Convert.ToString(argument))
    End Sub

End Class
