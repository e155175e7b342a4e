' Gets the lists form from ObjectFactory under key Form_ListsList in Tests.xml, passing no
' argument.
Imports Telroro.Framework.Helpers.Common.Factories
Imports System.Windows.Forms

Public Class Lists

    Public Shared Function CreateListForm() As Form
        Return ObjectFactory.CreateByKey("Tests.xml", "Form_ListsList", Nothing)
    End Function

End Class
