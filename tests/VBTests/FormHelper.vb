' Finds the designer's controls by name, as the forms keep them Friend.
Module FormHelper

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Sub Click(ByVal form As Form, ByVal buttonName As String)
        Find(Of OvalButton)(form, buttonName).PerformClick()
    End Sub

End Module
