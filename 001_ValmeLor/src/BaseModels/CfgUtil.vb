Imports System.Configuration

Namespace BaseModels
    ''' <summary>
    ''' Reads the appSettings of the running program's configuration file.
    ''' </summary>
    Public Class CfgUtil

        ''' <summary>
        ''' The value of the appSettings entry v_sKey, or v_sDefault when the file has no such entry.
        ''' </summary>
        Public Shared Function GetAppSetting(ByVal v_sKey As String, ByVal v_sDefault As String) As String
            Dim l_sValue As String = ConfigurationManager.AppSettings(v_sKey)
            If l_sValue Is Nothing Then Return v_sDefault
            Return l_sValue
        End Function

    End Class
End Namespace
