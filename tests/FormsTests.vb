''' <summary>
''' Checks that each list call returns a ListForm, and that each call taking an argument returns a
''' screen whose Tag is that exact object, including when the argument is Nothing.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub ListCallsGiveListScreens()
        Assert.IsType(Of ListForm)(Lists.CreateListForm())
        Assert.IsType(Of ListForm)(Sets.CreateListForm())
        Assert.IsType(Of ListForm)(TestCases.CreateListForm())
    End Sub

    <Fact>
    Public Sub CallsWithAnArgumentGiveScreensHoldingIt()
        Dim gids = {Guid.NewGuid()}, results As New Data.DataSet()
        ' Assert.Same compares references, so the screen must hold the very object passed, not a
        ' copy.
        Assert.Same(gids, TestCases.CreateRunForm(gids).Tag)
        Assert.Same(results, TestCases.CreateInstrumentationResultsForm(results).Tag)
        Assert.Same("name", TestCases.CreateInvgByNameForm("name").Tag)
        Assert.Same("text", TestCases.CreateInvgByDescriptionForm("text").Tag)
        ' Passing Nothing must still yield a screen.
        Assert.Null(TestCases.CreateRunForm(Nothing).Tag)
    End Sub

End Class
