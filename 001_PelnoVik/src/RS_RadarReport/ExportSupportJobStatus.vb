Namespace RS_RadarReport
    
    ''' <summary>
    ''' What StartExportSupportJob and GetExportSupportJobStatus return: the ID of the export job,
    ''' which GetExportSupportJobStatus and CleanupExportSupportJobFile take as v_sJobId, and the
    ''' job's status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Partial Public Class ExportSupportJobStatus
        
        ''' <summary>
        ''' Backing store for JobId; the property passes values through untouched, so Nothing or an
        ''' empty ID is kept exactly as given.
        ''' </summary>
        Private jobIdField As String
        
        ''' <summary>
        ''' Backing store for Status, held as free text with no fixed set of values enforced here.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' IsNullable True writes a Nothing JobId as an explicit nil element instead of leaving it
        ''' out; Order 0 puts it first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps Status after JobId, the sequence the serializer writes and expects on
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
End Namespace
