Imports System.Data.SqlClient
Imports System.Web
Imports System.Xml.Serialization
Imports System.Web.HttpContext


Public Enum Board
    Main
    Second
    Mesdaq
    CallWarrant
    KualaLumpur
    SES
    Copenhagen
    Paris
    XETRA
    Munich
    Stuttgart
    Berlin
    Hamburg
    Dusseldorf
    Frankfurt
    Hanover
    Milan
    Oslo
    Madrid
    MCE
    Stockholm
    FSI
    London
    NasdaqSC
    DJI
    NasdaqNM
    NYSE
    UserDefined
    Unknown
End Enum

Public Enum Index
    KLSE
    Second
    Mesdaq
    STI
    DJI
    IXIC
    DAX
    OMXSPI
    OMXC20CO
    OSEAX
    SPMIB
    SMSI
    FTSE
    FCHI
End Enum


Public Enum ChangeType
    Up
    Down
    UnChange
End Enum

Public Enum Industry
    ConsumerProducts
    IndustrialProducts
    Construction
    TradingServices
    Technology
    Infrastructure
    Finance
    Hotels
    Properties
    Plantation
    Mining
    Trusts
    CloseEndFund
    ETF
    Loans
    CallWarrant
    UserDefined
    Unknown
End Enum


Public Class Utils

    ''' <summary>
    ''' Returns the trimmed text between BeginTag and EndTag, matched case-sensitively.
    ''' </summary>
    Shared Function GetTagContent(ByVal MainStr As String, ByVal BeginTag As String, ByVal EndTag As String) As String
        Try
            Dim BeginIndex, EndIndex As Integer
            ' InStr gives 1-based positions, or 0 when a tag is absent; Substring counts from 0.
            ' EndTag is searched after BeginTag, so an earlier EndTag, or the same text as
            ' BeginTag, does not end the content.
            BeginIndex = InStr(1, MainStr, BeginTag, CompareMethod.Binary)
            EndIndex = InStr(BeginIndex + Len(BeginTag), MainStr, EndTag, CompareMethod.Binary)
            Return Trim(MainStr.Substring(BeginIndex - 1 + Len(BeginTag), EndIndex - BeginIndex - Len(BeginTag)))
        Catch ex As Exception
            ' Any failure, such as a negative length or a Nothing MainStr, returns an empty
            ' string.
            Return ""
        End Try
    End Function

End Class
