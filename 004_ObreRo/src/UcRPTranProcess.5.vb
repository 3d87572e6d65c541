' Translates codes supplied by an external manager into the codes used internally: a fund code, a
' transaction code, a counterparty code and a stock code. Lookups go through FendarenServices data
' tables, while transaction codes are checked against a fixed list for each product type. Every
' function returns a plain string and uses "N/A" both when nothing matches and when an exception
' is handled without being rethrown. The functions share no state, so they can be called in any
' order.
Imports FendarenCommonLib
Imports FendarenCommonLib.Common
Imports PelnoVik
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports Microsoft.VisualBasic.PowerPacks
Imports DevExpress.XtraCharts
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSpreadsheet.API.Native
Imports FendarenEnum

Partial Public Class UcRPTranProcess
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Methods"

    Private Function ValidateFundCode(ByVal v_sExtMgrFundCode As String) As String

        Try
            Dim dtFoCTMMapFundPdf As New RS_MatchingEngine.DsProGenFo.FoCTMMapFundPdfDataTable
            ' Only mappings with source type "ZALROREN" are searched.
            dtFoCTMMapFundPdf = FendarenServices.MatchingEngineService.GetFoCTMMapFundPdfBySourceType_ExtCode("ZALROREN", v_sExtMgrFundCode)
            ' When several mappings match, only the first row's local code is used.
            If dtFoCTMMapFundPdf.Rows.Count > 0 Then
                Return dtFoCTMMapFundPdf(0).qLocalCode
            Else
                Return "N/A"
            End If
        Catch ex As Exception
            ' HandleException returns True when the "PresentationPolicy" configuration asks for a
            ' rethrow, and Throw then rethrows the original exception. Otherwise the error is
            ' absorbed and "N/A" is returned, so a caller cannot tell a failed lookup from a
            ' missing mapping.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then Throw
            Return "N/A"
        End Try

    End Function

    Private Function ValidateTranCode(ByVal v_sProductType As String, ByVal v_sTranCode As String) As String

        Try

            ' Each product type has a fixed set of accepted codes: BND takes BP, BS, TP or TS; EQT
            ' takes SP or SS; CSH takes RP or FP. A matching code is returned unchanged, while any
            ' other code, or an unknown product type, gives "N/A".
            If v_sProductType = "BND" Then

                If (v_sTranCode = "BP" Or v_sTranCode = "BS" Or v_sTranCode = "TP" Or v_sTranCode = "TS") Then
                    Return v_sTranCode
                Else
                    Return "N/A"
                End If

            ElseIf v_sProductType = "EQT" Then

                If (v_sTranCode = "SP" Or v_sTranCode = "SS") Then
                    Return v_sTranCode
                Else
                    Return "N/A"
                End If

            ElseIf v_sProductType = "CSH" Then

                If (v_sTranCode = "RP" Or v_sTranCode = "FP") Then
                    Return v_sTranCode
                Else
                    Return "N/A"
                End If

            Else
                Return "N/A"
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then Throw
            Return "N/A"
        End Try

    End Function

    Private Function ValidateCPCode(ByVal v_sCPCode As String) As String

        Try

            ' ValidateStockCode's CSH branch makes this same service call but reads the stock code
            ' column instead of the counterparty code.
            Dim dtMapCashCP As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable = FendarenServices.CALSAVOGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(v_sCPCode)
            If dtMapCashCP.Rows.Count > 0 Then
                Return dtMapCashCP(0).qCPCode
            Else
                Return "N/A"
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then Throw
            Return "N/A"
        End Try

    End Function

    Private Function ValidateStockCode(ByVal v_sProductType As String, ByVal v_sCode As String) As String

        Try

            ' Bonds look up the code exactly as given. Cash reuses the counterparty mapping table.
            ' Equities drop a suffix before the lookup.
            If v_sProductType = "BND" Then

                Dim dtSecurity As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable = FendarenServices.CALSAVOTranService.GetSecurityByStockCode(v_sCode)
                If dtSecurity.Rows.Count > 0 Then
                    Return dtSecurity(0).qStockCode
                Else
                    Return "N/A"
                End If

            ElseIf v_sProductType = "CSH" Then

                Dim dtMapCashCP As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable = FendarenServices.CALSAVOGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(v_sCode)
                If dtMapCashCP.Rows.Count > 0 Then
                    Return dtMapCashCP(0).qStockCode
                Else
                    Return "N/A"
                End If

            ElseIf v_sProductType = "EQT" Then

                Dim dtSecurity As RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
                ' Only the text before the first colon is looked up, so "ABC:XY" searches for
                ' "ABC"; a code with no colon is used whole. A Nothing code fails here, and that
                ' exception goes to the policy handler below.
                Dim ExtendStockCodeArr() As String = v_sCode.Split(":"c)
                dtSecurity = FendarenServices.CALSAVOTranService.GetSecurityByStockCode(ExtendStockCodeArr(0))

                If dtSecurity.Rows.Count > 0 Then
                    Return dtSecurity(0).qStockCode
                Else
                    Return "N/A"
                End If

            Else
                Return "N/A"
            End If

        Catch ex As Exception
            ' As in the other validators, "N/A" is returned unless the policy asks for a rethrow.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then Throw
            Return "N/A"
        End Try

    End Function


#End Region

End Class
