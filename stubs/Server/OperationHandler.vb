' Part of the stand-in for the back-end WCF server (see StandInHost): the one handler that answers
' every operation of every contract. It writes each request to the journal and answers with the
' operation's declared response, its values read from the data folder:
'   data/<Service>/<Operation>.xml           the result
'   data/<Service>/<Operation>.<Name>.xml    a ByRef parameter or another member of the response
' A DataSet or DataTable is read from DataSet XML into the declared (typed) DataSet or table, its
' rows unchanged, as a back end's rows read from its database; a Stream from the file's bytes; a
' string, number, boolean, date or enum from its plain text; any other type from the XML that
' XmlSerializer writes for it. Without a file the result is empty (an empty string, DataSet, table
' or array) or the type's default, and a ByRef value comes back as it was sent.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.ServiceModel
Imports System.Text
Imports System.Threading
Imports System.Xml.Serialization

Public NotInheritable Class OperationHandler

    Private Enum Kind
        Plain
        BeginPart
        EndPart
    End Enum

    Private Class Operation
        Public Handler As OperationHandler
        Public Service As String
        Public Name As String
        Public Method As MethodInfo
        Public Kind As Kind
    End Class

    ''' <summary>The answer of an operation called in the Begin/End pattern; it is done before Begin returns.</summary>
    Private Class CompletedCall
        Implements IAsyncResult
        Public Result As Object
        Public ReadOnly Values As New Dictionary(Of String, Object)
        Private ReadOnly State As Object

        Public Sub New(ByVal State As Object)
            Me.State = State
        End Sub
        Public ReadOnly Property AsyncState As Object Implements IAsyncResult.AsyncState
            Get
                Return State
            End Get
        End Property
        Public ReadOnly Property AsyncWaitHandle As WaitHandle Implements IAsyncResult.AsyncWaitHandle
            Get
                Return New ManualResetEvent(True)
            End Get
        End Property
        Public ReadOnly Property CompletedSynchronously As Boolean Implements IAsyncResult.CompletedSynchronously
            Get
                Return True
            End Get
        End Property
        Public ReadOnly Property IsCompleted As Boolean Implements IAsyncResult.IsCompleted
            Get
                Return True
            End Get
        End Property
    End Class

    Private Shared ReadOnly Operations As New List(Of Operation)
    Private ReadOnly DataFolder As String
    Private ReadOnly JournalFile As String

    Public Sub New(ByVal DataFolder As String, ByVal JournalFile As String)
        Me.DataFolder = DataFolder
        Me.JournalFile = JournalFile
    End Sub

    ''' <summary>Records a contract method of a service; the number returned is what its emitted body passes to Invoke.</summary>
    Friend Shared Function Register(ByVal Handler As OperationHandler, ByVal Service As String, ByVal Method As MethodInfo) As Integer
        Dim Op As New Operation With {.Handler = Handler, .Service = Service, .Method = Method, .Name = Method.Name, .Kind = Kind.Plain}
        Dim Contract As OperationContractAttribute = Method.GetCustomAttribute(Of OperationContractAttribute)()
        If Contract Is Nothing AndAlso Method.Name.StartsWith("End") Then
            Op.Kind = Kind.EndPart
            Op.Name = Method.Name.Substring(3)
        ElseIf Contract IsNot Nothing AndAlso Contract.AsyncPattern Then
            Op.Kind = Kind.BeginPart
            Op.Name = Method.Name.Substring(5)
        End If
        If Contract IsNot Nothing AndAlso Not String.IsNullOrEmpty(Contract.Name) Then Op.Name = Contract.Name
        SyncLock Operations
            Operations.Add(Op)
            Return Operations.Count - 1
        End SyncLock
    End Function

    ''' <summary>Called by every method of the emitted service classes: Args holds the method's arguments, ByRef ones are set in it.</summary>
    Public Shared Function Invoke(ByVal Index As Integer, ByVal Args As Object()) As Object
        Dim Op As Operation
        SyncLock Operations
            Op = Operations(Index)
        End SyncLock
        ' Mono's listener drops a kept-alive connection after 15 idle seconds, a time fixed in its
        ' code (HttpListener.TimeoutManager is not implemented), while a client keeps it for reuse
        ' for 100 s: a call could go out on a connection being closed. Each answer closes its own.
        If OperationContext.Current IsNot Nothing Then
            Dim Http As New Channels.HttpResponseMessageProperty
            Http.Headers.Add("Connection", "close")
            OperationContext.Current.OutgoingMessageProperties(Channels.HttpResponseMessageProperty.Name) = Http
        End If
        Return Op.Handler.Answer(Op, Args)
    End Function

    Private Function Answer(ByVal Op As Operation, ByVal Args As Object()) As Object
        Dim Parameters As ParameterInfo() = Op.Method.GetParameters()
        Select Case Op.Kind
            Case Kind.BeginPart
                ' (the operation's arguments..., callback, state); the result and the ByRef values
                ' are those of the End method.
                Dim EndMethod As MethodInfo = Op.Method.DeclaringType.GetMethod("End" & Op.Method.Name.Substring(5))
                Dim Values(Args.Length - 3) As Object
                Array.Copy(Args, Values, Values.Length)
                Dim Sent As List(Of KeyValuePair(Of String, Object)) = Journal(Op, Parameters, Values)
                Dim Done As New CompletedCall(Args(Args.Length - 1))
                For Each Parameter As ParameterInfo In EndMethod.GetParameters()
                    If Parameter.ParameterType.IsByRef Then Done.Values(Parameter.Name) = ReadValue(Op, "." & Parameter.Name, Parameter.ParameterType.GetElementType(), ValueSent(Sent, Parameter.Name))
                Next
                Done.Result = Result(Op, EndMethod.ReturnType, Sent)
                Dim Callback As AsyncCallback = Args(Args.Length - 2)
                If Callback IsNot Nothing Then Callback(Done)
                Return Done
            Case Kind.EndPart
                ' (ByRef values..., result)
                Dim Done As CompletedCall = Args(Args.Length - 1)
                For i As Integer = 0 To Args.Length - 2
                    If Done.Values.ContainsKey(Parameters(i).Name) Then Args(i) = Done.Values(Parameters(i).Name)
                Next
                Return Done.Result
            Case Else
                Dim Sent As List(Of KeyValuePair(Of String, Object)) = Journal(Op, Parameters, Args)
                For i As Integer = 0 To Args.Length - 1
                    If Parameters(i).ParameterType.IsByRef Then Args(i) = ReadValue(Op, "." & Parameters(i).Name, Parameters(i).ParameterType.GetElementType(), Args(i))
                Next
                Return Result(Op, Op.Method.ReturnType, Sent)
        End Select
    End Function

    ''' <summary>
    ''' Appends the time, service, operation and each value sent (the members of a message contract,
    ''' tables as XML) to the journal, and returns those values by name.
    ''' </summary>
    Private Function Journal(ByVal Op As Operation, ByVal Parameters As ParameterInfo(), ByVal Args As Object()) As List(Of KeyValuePair(Of String, Object))
        Dim Sent As New List(Of KeyValuePair(Of String, Object))
        For i As Integer = 0 To Args.Length - 1
            If Args(i) IsNot Nothing AndAlso IsMessageContract(Args(i).GetType()) Then
                For Each Member As MemberInfo In MessageMembers(Args(i).GetType())
                    Sent.Add(New KeyValuePair(Of String, Object)(Member.Name, GetMember(Member, Args(i))))
                Next
            Else
                Sent.Add(New KeyValuePair(Of String, Object)(Parameters(i).Name, Args(i)))
            End If
        Next

        Dim Text As New StringBuilder
        Text.AppendLine(Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture) & " " & Op.Service & " " & Op.Name)
        If OperationContext.Current IsNot Nothing Then
            Dim Headers As Channels.MessageHeaders = OperationContext.Current.IncomingMessageHeaders
            Dim UserHeader As Integer = Headers.FindHeader("UserName", "http://tempuri.org/")
            If UserHeader >= 0 Then Text.AppendLine("    (header) UserName = " & Headers.GetHeader(Of String)(UserHeader))
        End If
        For Each Value As KeyValuePair(Of String, Object) In Sent
            Text.AppendLine("    " & Value.Key & " = " & Show(Value.Value))
        Next
        SyncLock Me
            File.AppendAllText(JournalFile, Text.ToString())
        End SyncLock
        Return Sent
    End Function

    Private Shared Function ValueSent(ByVal Sent As List(Of KeyValuePair(Of String, Object)), ByVal Name As String) As Object
        Return Sent.Find(Function(Value) Value.Key = Name).Value
    End Function

    ''' <summary>
    ''' The declared result: a message-contract response gets its Result member from the operation's
    ''' file and each other member from its own file, or as sent.
    ''' </summary>
    Private Function Result(ByVal Op As Operation, ByVal ResultType As Type, ByVal Sent As List(Of KeyValuePair(Of String, Object))) As Object
        If ResultType Is GetType(Void) Then Return Nothing
        If Not IsMessageContract(ResultType) Then Return ReadValue(Op, "", ResultType, Nothing)

        Dim Response As Object = Activator.CreateInstance(ResultType)
        For Each Member As MemberInfo In MessageMembers(ResultType)
            If Member.Name = Op.Name & "Result" Then
                SetMember(Member, Response, ReadValue(Op, "", MemberType(Member), Nothing))
            Else
                SetMember(Member, Response, ReadValue(Op, "." & Member.Name, MemberType(Member), ValueSent(Sent, Member.Name)))
            End If
        Next
        Return Response
    End Function

    ''' <summary>The value of data/Service/Operation[Suffix].xml as ValueType; without the file, AsSent or an empty value.</summary>
    Private Function ReadValue(ByVal Op As Operation, ByVal Suffix As String, ByVal ValueType As Type, ByVal AsSent As Object) As Object
        Dim FileName As String = Path.Combine(DataFolder, Op.Service, Op.Name & Suffix & ".xml")
        Dim TableName As String = Op.Name & If(Suffix = "", "Result", Suffix.Substring(1))
        If Not File.Exists(FileName) Then Return If(IsNil(AsSent), EmptyValue(ValueType, TableName), AsSent)

        If GetType(DataSet).IsAssignableFrom(ValueType) Then
            Dim Data As DataSet = Activator.CreateInstance(ValueType)
            Data.ReadXml(FileName, If(ValueType Is GetType(DataSet), XmlReadMode.Auto, XmlReadMode.IgnoreSchema))
            Data.AcceptChanges()
            Return Data
        ElseIf GetType(DataTable).IsAssignableFrom(ValueType) Then
            Dim Holder As New DataSet
            Dim Table As DataTable
            If ValueType Is GetType(DataTable) Then
                Holder.ReadXml(FileName)
                If Holder.Tables.Count = 0 Then Return EmptyValue(ValueType, TableName)
                Table = Holder.Tables(0)
            Else
                Table = Activator.CreateInstance(ValueType)
                Holder.Tables.Add(Table)
                ' a typed table that declares no columns takes them from the file's schema
                If Table.Columns.Count = 0 Then Table.ReadXmlSchema(FileName)
                Holder.ReadXml(FileName, XmlReadMode.IgnoreSchema)
            End If
            Holder.Tables.Remove(Table)
            Table.AcceptChanges()
            Return Table
        ElseIf ValueType Is GetType(Stream) Then
            Return New MemoryStream(File.ReadAllBytes(FileName))
        ElseIf ValueType Is GetType(String) Then
            Return File.ReadAllText(FileName).TrimEnd(ControlChars.Cr, ControlChars.Lf)
        ElseIf ValueType.IsValueType Then
            Return TypeDescriptor.GetConverter(ValueType).ConvertFromInvariantString(File.ReadAllText(FileName).Trim())
        Else
            Using Reader As New StreamReader(FileName)
                Return New XmlSerializer(ValueType).Deserialize(Reader)
            End Using
        End If
    End Function

    ''' <summary>
    ''' The declared type with nothing in it. A table without columns goes as Nothing, because Mono
    ''' can't read such a table back.
    ''' </summary>
    Private Shared Function EmptyValue(ByVal ValueType As Type, ByVal TableName As String) As Object
        If ValueType Is GetType(String) Then Return ""
        If GetType(DataTable).IsAssignableFrom(ValueType) Then
            Dim Table As DataTable = If(ValueType Is GetType(DataTable), New DataTable(TableName), Activator.CreateInstance(ValueType))
            Return If(Table.Columns.Count = 0, Nothing, Table)
        End If
        If GetType(DataSet).IsAssignableFrom(ValueType) Then Return Activator.CreateInstance(ValueType)
        If ValueType.IsArray Then Return Array.CreateInstance(ValueType.GetElementType(), 0)
        If ValueType.IsValueType Then Return Activator.CreateInstance(ValueType)
        Return Nothing
    End Function

    ''' <summary>Nothing, or the table without a name that Mono reads for a table sent as Nothing.</summary>
    Private Shared Function IsNil(ByVal Value As Object) As Boolean
        Return Value Is Nothing OrElse (TypeOf Value Is DataTable AndAlso CType(Value, DataTable).TableName = "")
    End Function

    Private Shared Function Show(ByVal Value As Object) As String
        If IsNil(Value) Then Return "(nothing)"
        If TypeOf Value Is DataSet Then Return CType(Value, DataSet).GetXml()
        Using Writer As New StringWriter(CultureInfo.InvariantCulture)
            If TypeOf Value Is DataTable Then
                ' A deleted row is in a diffgram only (its before image), as the client sends it.
                Dim Table As DataTable = Value
                Table.WriteXml(Writer, If(Table.GetChanges(DataRowState.Deleted) Is Nothing, XmlWriteMode.IgnoreSchema, XmlWriteMode.DiffGram))
            ElseIf TypeOf Value Is Date Then
                Return CDate(Value).ToString("s", CultureInfo.InvariantCulture)
            ElseIf TypeOf Value Is IFormattable Then
                Return CType(Value, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
            ElseIf TypeOf Value Is String OrElse Value.GetType().IsValueType Then
                Return Value.ToString()
            Else
                Dim Serializer As New XmlSerializer(Value.GetType())
                Serializer.Serialize(Writer, Value)
            End If
            Return Writer.ToString()
        End Using
    End Function

    Private Shared Function IsMessageContract(ByVal Type As Type) As Boolean
        Return Type.IsDefined(GetType(MessageContractAttribute), False)
    End Function

    ''' <summary>The header and body members of a message contract, in the order declared.</summary>
    Private Shared Function MessageMembers(ByVal Type As Type) As IEnumerable(Of MemberInfo)
        Return Type.GetMembers(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(Member) Member.IsDefined(GetType(MessageBodyMemberAttribute), False) OrElse Member.IsDefined(GetType(MessageHeaderAttribute), False)).OrderBy(Function(Member) Member.MetadataToken)
    End Function

    Private Shared Function MemberType(ByVal Member As MemberInfo) As Type
        Return If(TypeOf Member Is FieldInfo, CType(Member, FieldInfo).FieldType, CType(Member, PropertyInfo).PropertyType)
    End Function

    Private Shared Function GetMember(ByVal Member As MemberInfo, ByVal Target As Object) As Object
        Return If(TypeOf Member Is FieldInfo, CType(Member, FieldInfo).GetValue(Target), CType(Member, PropertyInfo).GetValue(Target, Nothing))
    End Function

    Private Shared Sub SetMember(ByVal Member As MemberInfo, ByVal Target As Object, ByVal Value As Object)
        If TypeOf Member Is FieldInfo Then CType(Member, FieldInfo).SetValue(Target, Value) Else CType(Member, PropertyInfo).SetValue(Target, Value, Nothing)
    End Sub

End Class
