Imports System.IdentityModel.Selectors
Imports System.ServiceModel

Namespace DordeLor
    Public Class ClsValidation
        Inherits UserNamePasswordValidator
        Public Overrides Sub Validate(userName As String, password As String)
            Return
        End Sub
    End Class
End Namespace
