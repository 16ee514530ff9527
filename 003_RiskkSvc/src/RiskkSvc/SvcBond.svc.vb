' Each operation opens a new table adapter for that call alone, and the Using block disposes it at
' the end. Delete and text upload are scoped to the caller's identity, while the dataset save
' passes no user and leaves the rows as given.
Imports Newtonsoft.Json
Imports System.ServiceModel.Activation
Imports RiskkSvc.dsProBndFoTableAdapters
Namespace RiskkSvc
Partial Public Class ServiceFendaren
    Implements IRiskkmanager

    ' The caller's user name keys that user's rows of the bond working table.
    Private ReadOnly Property USERID As String
        Get
            Return GetPrimaryIdentity()
        End Get
    End Property

    Public Sub DeleteBondFo() Implements IRiskkmanager.DeleteBondFo

        Using adp As New FoBndHoldingWrkTableAdapter
            adp.DeleteBndFoWrk(USERID)
        End Using

    End Sub

    Public Sub UploadBondFo(data As String, len As Integer) Implements IRiskkmanager.UploadBondFo

        Using adp As New FoBndHoldingWrkTableAdapter
            ' The adapter is passed into omgeoAdapter together with the text and its stated
            ' length, so it must stay open until that call returns.
            omgeoAdapter.UploadBndFO(adp, USERID, data, len)
        End Using

    End Sub

    Public Sub UploadBondFoWrk(ds As dsProBndFo) Implements IRiskkmanager.UploadBondFoWrk
        Using adp As New FoBndHoldingWrkTableAdapter
            adp.Update(ds)
        End Using

    End Sub

End Class
End Namespace
