Namespace RiskkSvc
Partial Class DsProEqtFo
End Class
End Namespace
