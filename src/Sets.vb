' Gets the sets form from ObjectFactory under key Form_SetsList in Tests.xml, passing no argument.
Imports Telroro.Framework.Helpers.Common.Factories
Imports System.Windows.Forms

Public Class Sets

    Public Shared Function CreateListForm() As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_SetsList", Nothing)
    End Function

End Class
