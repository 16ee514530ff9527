Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFAccountingTableAdapters
    
    Public Class BoAAAGLCodeSdfTableAdapter
        
    End Class
    
End Namespace
