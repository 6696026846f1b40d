' Stand-in for NetSpell.SpellChecker.Spelling of the NetSpell library, which no registry here
' serves: the component with the constructor and the property that the form's designer uses.
Namespace Global.NetSpell.SpellChecker
    Public Class Spelling
        Inherits System.ComponentModel.Component

        Public Property Dictionary As Object

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
