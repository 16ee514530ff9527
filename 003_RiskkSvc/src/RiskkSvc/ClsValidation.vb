' Validate returns immediately, so this user name and password validator rejects no credential
' pair.
Imports System.IdentityModel.Selectors
Imports System.ServiceModel

Namespace RiskkSvc
    Public Class ClsValidation
        Inherits UserNamePasswordValidator
        Public Overrides Sub Validate(userName As String, password As String)
            Return
        End Sub
    End Class
End Namespace
