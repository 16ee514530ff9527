Namespace RiskkSvc
    ''' <summary>
    ''' RiskkCommon is FendarenCommon under its other name: the connection and the string encryption.
    ''' </summary>
    Public Class RiskkCommon
        Inherits FendarenCommon
    End Class
End Namespace
