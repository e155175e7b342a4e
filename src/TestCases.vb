' Each shared method gets a test-case form from ObjectFactory by its own key in Tests.xml. It
' passes its one parameter through as the factory argument, or Nothing for the list form.
Imports Telroro.Framework.Helpers.Common.Factories
Imports System.Windows.Forms

Public Class TestCases

    Public Shared Function CreateListForm() As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_TestCasesList", Nothing)
    End Function

    ''' <summary>
    ''' The GUID array is handed to the factory as it is, so the run form gets the same array the
    ''' caller passed.
    ''' </summary>
    Public Shared Function CreateRunForm(testCaseGIDs As Guid()) As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_TestCasesRun", testCaseGIDs)
    End Function

    Public Shared Function CreateInstrumentationResultsForm(resultsDataSet As DataSet) As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_TestCasesInstrumentationResults", resultsDataSet)
    End Function

    ''' <summary>
    ''' This method and the next take the same text argument and differ only in the key they
    ''' request.
    ''' </summary>
    Public Shared Function CreateInvgByNameForm(invgText As String) As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_TestCasesInvgByName", invgText)
    End Function

    Public Shared Function CreateInvgByDescriptionForm(invgText As String) As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_TestCasesInvgByDescription", invgText)
    End Function

End Class
