' Stands in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine.ReportDocument and
' the objects it hands out). The engine is a report renderer and is not rebuilt: the document keeps
' what the program sets (report file, parameter values, table logons) and its "export" is a plain
' text listing of them and of the report's data.
'
' Data: a report file that is DataSet XML (as DataSet.WriteXml writes it) gives one table per
' DataTable, rows included. Any other report file, e.g. a real .rpt, is only named: its tables can
' be read by the real engine alone, so the document then has none.
Imports System.IO
Imports System.Text
Imports CrystalDecisions.ReportAppServer
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine

    Public Class ReportDocument
        Private ReadOnly Parameters As New List(Of KeyValuePair(Of String, Object))
        Private Data As New DataSet

        Public Sub New()
            ReportClientDocument = New ReportClientDocument(Me)
        End Sub

        Public ReadOnly Property FilePath As String
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property ReportClientDocument As ReportClientDocument

        ''' <summary>Takes the report file; a missing file fails, as it does for the engine.</summary>
        Public Sub Load(ByVal filename As String)
            If Not File.Exists(filename) Then
                Throw New FileNotFoundException("Load report failed.", filename)
            End If
            _FilePath = filename
            Parameters.Clear()
            Data = New DataSet
            If File.ReadAllText(filename).TrimStart().StartsWith("<") Then
                Data.ReadXml(filename)
            End If
            Database.Tables.Fill(Data)
        End Sub

        ''' <summary>Sets the parameter of that name, added at the end when it is new.</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            Dim index As Integer = Parameters.FindIndex(Function(p) String.Equals(p.Key, name, StringComparison.OrdinalIgnoreCase))
            If index < 0 Then
                Parameters.Add(New KeyValuePair(Of String, Object)(name, val))
            Else
                Parameters(index) = New KeyValuePair(Of String, Object)(name, val)
            End If
        End Sub

        ''' <summary>Sets the parameter at that 0-based position; positions not yet set stay unnamed.</summary>
        Public Sub SetParameterValue(ByVal index As Integer, ByVal val As Object)
            Do While Parameters.Count <= index
                Parameters.Add(New KeyValuePair(Of String, Object)("", Nothing))
            Loop
            Parameters(index) = New KeyValuePair(Of String, Object)(Parameters(index).Key, val)
        End Sub

        ''' <summary>The listing as UTF-8 text, whatever format is asked for.</summary>
        Public Function ExportToStream(ByVal formatType As ExportFormatType) As Stream
            Return New MemoryStream(Encoding.UTF8.GetBytes(Listing()))
        End Function

        ''' <summary>Report file, parameters, each table with its logon, and its rows.</summary>
        Friend Function Listing() As String
            Dim text As New StringBuilder
            text.AppendLine("Report: " & FilePath)
            text.AppendLine("Parameters:")
            For i As Integer = 0 To Parameters.Count - 1
                text.AppendLine("  " & If(Parameters(i).Key = "", "#" & i, Parameters(i).Key) & " = " & Convert.ToString(Parameters(i).Value))
            Next
            For Each table As Table In Database.Tables
                Dim logon As ConnectionInfo = table.LogOnInfo.ConnectionInfo
                text.AppendLine("Table: " & table.Name & " (server " & logon.ServerName & ", database " & logon.DatabaseName & ", user " & logon.UserID & ")")
                Dim rows As DataTable = Data.Tables(table.Name)
                text.AppendLine("  " & String.Join(" | ", rows.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In rows.Rows
                    text.AppendLine("  " & String.Join(" | ", row.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
            Next
            Return text.ToString()
        End Function

        Friend ReadOnly Property RowCount As Integer
            Get
                Return Data.Tables.Cast(Of DataTable).Sum(Function(t) t.Rows.Count)
            End Get
        End Property
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)

        Friend Sub Fill(ByVal data As DataSet)
            Clear()
            For Each table As DataTable In data.Tables
                Add(New Table(table.TableName))
            Next
        End Sub
    End Class

    Public Class Table
        Private LogOn As New TableLogOnInfo

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property LogOnInfo As TableLogOnInfo
            Get
                Return LogOn
            End Get
        End Property

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As TableLogOnInfo)
            LogOn = logOnInfo
        End Sub
    End Class

    ''' <summary>The stand-in draws nothing, so a report has no sections and no subreports.</summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class Sections
        Inherits List(Of Section)
    End Class

    Public Class Section
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class ReportObjects
        Inherits List(Of ReportObject)
    End Class

    Public Class ReportObject
        Public Property Kind As ReportObjectKind
    End Class

    Public Class SubreportObject
        Inherits ReportObject

        Public Property SubreportName As String

        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            Return New ReportDocument
        End Function
    End Class

End Namespace
