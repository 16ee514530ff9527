Option Strict Off
Option Explicit On

Namespace DordeLor.dsSDFAccountingTableAdapters
    
    Public Class BoAAAGLCodeSdfTableAdapter
        
    End Class
    
End Namespace
