Imports System.Globalization

Namespace Global.FendarenCommonLib

    ''' <summary>
    ''' Shared helpers of the Fendaren client. A module, so its members are reached as
    ''' ClassCommonLib.GetParam, or unqualified where FendarenCommonLib or
    ''' FendarenCommonLib.ClassCommonLib is imported.
    ''' </summary>
    Public Module ClassCommonLib

        'Product type the limit engine is asked about for a currency forward.
        Public Const CurrencyForward As String = "FWD"

        ''' <summary>
        ''' Returns part v_iIndex of v_sText split on v_sSeparator, counting from 1: "USD/MYR"
        ''' gives "USD" for 1 and "MYR" for 2. Index 0 also gives the first part. An index past
        ''' the last part, or an empty text, gives "".
        ''' </summary>
        Public Function GetParam(ByVal v_sText As String, ByVal v_sSeparator As String, ByVal v_iIndex As Integer) As String
            Dim sParts() As String = Split(v_sText, v_sSeparator)

            If v_iIndex > sParts.Length Then
                Return ""
            End If
            Return sParts(Math.Max(v_iIndex, 1) - 1)
        End Function

        ''' <summary>
        ''' Returns how many parts GetParam can read from v_sText, so a caller can loop from 1 to
        ''' the count. An empty text has none.
        ''' </summary>
        Public Function GetParamCnt(ByVal v_sText As String, ByVal v_sSeparator As String) As Integer
            If v_sText = "" Then
                Return 0
            End If
            Return Split(v_sText, v_sSeparator).Length
        End Function

        ''' <summary>
        ''' Reads a date written as day-month name-year, such as "1-jan-3000", whatever the
        ''' machine's regional settings.
        ''' </summary>
        Public Function ConvertStrToDate(ByVal v_sDate As String) As Date
            Return Date.Parse(v_sDate, CultureInfo.InvariantCulture)
        End Function

    End Module

End Namespace
