Imports System.Globalization

''' <summary>
''' Date text, rounding and delimited-list helpers shared by the service.
''' </summary>
Public Class ClassCommonLib

    ''' <summary>
    ''' Reads date text such as "1-Jan-3000" or "01-Jan-3000 00:00:00" with English month names,
    ''' whatever the culture of the server. Text that is no date throws FormatException.
    ''' </summary>
    Public Shared Function ConvertStrToDate(ByVal v_sDate As String) As Date
        Return Date.Parse(Trim(v_sDate), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Rounds a money amount to 2 places, halves away from zero: 0.125 gives 0.13. The Double is
    ''' rounded through Decimal, so 2.675 (held in binary as 2.67499...) gives 2.68 as written.
    ''' NaN and infinities come back unchanged.
    ''' </summary>
    Public Shared Function RndMoney(ByVal v_dAmount As Double) As Double
        If Double.IsNaN(v_dAmount) OrElse Double.IsInfinity(v_dAmount) Then Return v_dAmount
        Return CDbl(RndMoney(CDec(v_dAmount)))
    End Function

    Public Shared Function RndMoney(ByVal v_dAmount As Decimal) As Decimal
        Return Math.Round(v_dAmount, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Rounds to 8 places, halves away from zero, which clears the binary noise of a Double
    ''' (1.2345000000000002 gives 1.2345) before it is rounded up, down or cut to fewer places.
    ''' </summary>
    Public Shared Function RndDecimal(ByVal v_dValue As Double) As Double
        Return Math.Round(v_dValue, 8, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' The v_iIndex-th part (counted from 1) of v_sText split at v_sDelimiter; "" when there is no
    ''' such part.
    ''' </summary>
    Public Shared Function GetParam(ByVal v_sText As String, ByVal v_sDelimiter As String, ByVal v_iIndex As Integer) As String
        Dim l_sParts() As String = Split(v_sText, v_sDelimiter)
        If v_iIndex < 1 OrElse v_iIndex > GetParamCnt(v_sText, v_sDelimiter) Then Return ""
        Return l_sParts(v_iIndex - 1)
    End Function

    ''' <summary>
    ''' The number of parts of v_sText split at v_sDelimiter; 0 for empty text.
    ''' </summary>
    Public Shared Function GetParamCnt(ByVal v_sText As String, ByVal v_sDelimiter As String) As Integer
        If String.IsNullOrEmpty(v_sText) Then Return 0
        Return Split(v_sText, v_sDelimiter).Length
    End Function

End Class
