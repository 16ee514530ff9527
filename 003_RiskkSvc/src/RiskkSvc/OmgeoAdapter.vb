Namespace OmgeoAdapter
    Module MdlOmgeoAdapter

        ''' <summary>
        ''' Replaces the user's rows of the bond front-office working table (FoBndHoldingWrk) with the
        ''' uploaded ones. data is taken to be the rows as a JSON array of objects named by the table's
        ''' columns (Newtonsoft.Json, as the contract's files import), and len the number of rows the
        ''' client put in it: when the count differs the upload is incomplete and it throws before the
        ''' user's rows are cleared.
        ''' </summary>
        Public Sub UploadBndFO(ByVal adp As RiskkSvc.dsProBndFoTableAdapters.FoBndHoldingWrkTableAdapter, ByVal USERID As String, ByVal data As String, ByVal len As Integer)
            Dim v_dtWrk As RiskkSvc.dsProBndFo.FoBndHoldingWrkDataTable = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RiskkSvc.dsProBndFo.FoBndHoldingWrkDataTable)(data)
            If v_dtWrk.Count <> len Then
                Throw New Exception("Bond upload incomplete: " & len & " rows sent, " & v_dtWrk.Count & " received.")
            End If
            adp.DeleteBndFoWrk(USERID)
            adp.Update(v_dtWrk)
        End Sub

    End Module
End Namespace
