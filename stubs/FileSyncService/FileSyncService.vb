' Stand-in for the FileSync web service (FileSyncWebService.asmx) that the SOAP client in
' src/WebReference calls, which can't be had here. A console program: HttpListener answers the
' SOAP 1.1 document/literal requests of the client (namespace http://tempuri.org/) with real work
' on tables loaded at start from FileSyncData.xml beside it and kept in memory.

Public Module Program
    ''' <summary>Listens on the prefix given, else http://localhost:8080/FileSyncService/.</summary>
    Public Sub Main(ByVal args As String())
        Dim prefix As String = If(args.Length > 0, args(0), "http://localhost:8080/FileSyncService/")
        Dim server As New FileSyncServer(prefix, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FileSyncData.xml"))
        server.Start()
        Console.WriteLine("FileSync service stand-in listening on " & prefix)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

''' <summary>
''' Reads each parameter element of a request with XmlSerializer, calls the operation of the same
''' name on FileSyncOperations and writes its result as operationResponse/operationResult. An
''' exception becomes a SOAP Fault.
''' </summary>
Public Class FileSyncServer
    Implements IDisposable

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const ServiceNamespace As String = "http://tempuri.org/"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly operations As FileSyncOperations

    Public Sub New(ByVal prefix As String, ByVal dataFile As String)
        Me.operations = New FileSyncOperations(dataFile)
        Me.listener.Prefixes.Add(prefix)
    End Sub

    Public Sub Start()
        Me.listener.Start()
        Dim serving As New Threading.Thread(AddressOf Me.Serve)
        serving.IsBackground = True
        serving.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = Me.listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Me.Answer(context)
        Loop
    End Sub

    ''' <summary>Nil is read and written for a Nullable only, as the client marks them.</summary>
    Private Shared Function Serializer(ByVal type As Type, ByVal elementName As String) As XmlSerializer
        Dim root As New XmlRootAttribute(elementName)
        root.Namespace = ServiceNamespace
        root.IsNullable = Nullable.GetUnderlyingType(type) IsNot Nothing
        Return New XmlSerializer(type, root)
    End Function

    ''' <summary>A SOAP envelope whose body writeBody writes.</summary>
    Private Shared Function Envelope(ByVal writeBody As Action(Of XmlWriter)) As Byte()
        Dim settings As New XmlWriterSettings()
        settings.Encoding = New Text.UTF8Encoding(False)
        Dim buffer As New IO.MemoryStream()
        Using writer As XmlWriter = XmlWriter.Create(buffer, settings)
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("soap", "Body", SoapNamespace)
            writeBody(writer)
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        Return buffer.ToArray()
    End Function

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim operation As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
        ' Only the text after the last slash names the operation, so the namespace part of
        ' SOAPAction is never checked here, while an ASP.NET web service routes on the whole
        ' SOAPAction value, namespace included.
        operation = operation.Substring(operation.LastIndexOf("/"c) + 1)
        Dim answer As Byte()
        Try
            Dim request As New XmlDocument()
            request.Load(context.Request.InputStream)
            Dim operationElement As XmlElement = CType(request.GetElementsByTagName("Body", SoapNamespace)(0), XmlElement).ChildNodes.OfType(Of XmlElement)().First()
            Dim method As Reflection.MethodInfo = GetType(FileSyncOperations).GetMethod(operation)
            ' An unknown operation becomes a soap:Server fault with this message here, whereas an
            ' ASP.NET web service answers an unrecognised SOAPAction with a soap:Client fault
            ' reading "Server did not recognize the value of HTTP Header SOAPAction".
            If method Is Nothing Then Throw New InvalidOperationException("No operation '" & operation & "'.")
            Dim arguments As New List(Of Object)
            For Each parameter As Reflection.ParameterInfo In method.GetParameters()
                Dim element As XmlElement = operationElement.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(e) e.LocalName = parameter.Name)
                arguments.Add(If(element Is Nothing, Nothing, Serializer(parameter.ParameterType, parameter.Name).Deserialize(New XmlNodeReader(element))))
            Next
            Dim result As Object = method.Invoke(Me.operations, arguments.ToArray())
            answer = Envelope(Sub(writer)
                                  writer.WriteStartElement(operation & "Response", ServiceNamespace)
                                  If result IsNot Nothing Then Serializer(method.ReturnType, operation & "Result").Serialize(writer, result)
                                  writer.WriteEndElement()
                              End Sub)
        Catch ex As Exception
            Dim fault As Exception = If(TypeOf ex Is Reflection.TargetInvocationException, ex.InnerException, ex)
            context.Response.StatusCode = 500
            answer = Envelope(Sub(writer)
                                  writer.WriteStartElement("soap", "Fault", SoapNamespace)
                                  writer.WriteElementString("faultcode", "soap:Server")
                                  ' The faultstring here is the bare exception message, so the
                                  ' client's SoapException.Message shows just that text; an
                                  ' ASP.NET web service puts "Server was unable to process
                                  ' request." ahead of the exception text.
                                  writer.WriteElementString("faultstring", fault.Message)
                                  writer.WriteElementString("detail", "")
                                  writer.WriteEndElement()
                              End Sub)
        End Try
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(answer, 0, answer.Length)
        context.Response.Close()
    End Sub
End Class

''' <summary>The operations of the FileSync service, on the tables of the data file.</summary>
Public Class FileSyncOperations
    Private ReadOnly data As New DataSet()

    Public Sub New(ByVal dataFile As String)
        Me.data.ReadXml(dataFile, XmlReadMode.ReadSchema)
    End Sub

    ''' <summary>A copy of the rows of a table that match.</summary>
    Private Function Rows(ByVal tableName As String, ByVal match As Func(Of DataRow, Boolean)) As DataTable
        Dim result As DataTable = Me.data.Tables(tableName).Clone()
        For Each row As DataRow In Me.data.Tables(tableName).Rows
            If match(row) Then result.ImportRow(row)
        Next
        Return result
    End Function

    ''' <summary>Sets a column of the ccm_attachments rows that match; returns how many.</summary>
    Private Function Update(ByVal match As Func(Of DataRow, Boolean), ByVal columnName As String, ByVal value As Object) As Integer
        Dim changed As Integer = 0
        For Each row As DataRow In Me.data.Tables("ccm_attachments").Rows
            If match(row) Then
                row(columnName) = value
                changed += 1
            End If
        Next
        Return changed
    End Function

    Private Shared Function HasID(ByVal row As DataRow, ByVal id As Decimal) As Boolean
        Return CDec(row("id")) = id
    End Function

    Public Function LoginSystem(ByVal UserID As String, ByVal PWD As String) As Boolean
        Return Me.Rows("Users", Function(r) r("UserID").Equals(UserID) AndAlso r("PWD").Equals(PWD)).Rows.Count > 0
    End Function

    Public Function GetScalarQueryVersionByAPName(ByVal APName As String) As String
        Dim versions As DataTable = Me.Rows("APVersion", Function(r) r("APName").Equals(APName))
        Return If(versions.Rows.Count = 0, Nothing, CStr(versions.Rows(0)("Version")))
    End Function

    Public Function GetFilesByUserID(ByVal UserID As String) As DataTable
        Return Me.Rows("ccm_attachments", Function(r) r("uploaduserid").Equals(UserID))
    End Function

    Public Function GetDataBycasenoAndseriesofcase(ByVal caseno As String, ByVal seriesofcase As String) As DataTable
        Return Me.Rows("ccm_attachments", Function(r) r("caseno").Equals(caseno) AndAlso r("seriesofcase").Equals(seriesofcase))
    End Function

    Public Function Getccm_DocType() As DataTable
        Return Me.Rows("ccm_DocType", Function(r) True)
    End Function

    Public Function GetServerSettingByServerID(ByVal ServerID As String) As DataTable
        Return Me.Rows("ServerSetting", Function(r) r("ServerID").Equals(ServerID))
    End Function

    Public Function GetDataBySYS1001() As DataTable
        Return Me.Rows("SYS1001", Function(r) True)
    End Function

    ''' <summary>Registers a file: a new row with the next id; returns the count inserted.</summary>
    Public Function InsertCcm_attachments(ByVal caseserialno As String, ByVal filerealname As String, ByVal filetype As String, ByVal uploadflag As String, ByVal uploaduserid As String, ByVal filesourcesrv As String, ByVal filesourcepath As String, ByVal filepurposesrv As String, ByVal filepurposepath As String, ByVal filetranstype As String, ByVal filetransflag As String, ByVal filesize As Integer?, ByVal doctype_id As Integer?, ByVal caseno As String, ByVal seriesofcase As String, ByVal companyno As String, ByVal doctypename As String) As Integer
        Me.data.Tables("ccm_attachments").Rows.Add(Nothing, caseserialno, filerealname, filetype, uploadflag, uploaduserid, filesourcesrv, filesourcepath, filepurposesrv, filepurposepath, filetranstype, filetransflag, filesize, doctype_id, caseno, seriesofcase, companyno, doctypename)
        Return 1
    End Function

    Public Function UpdateQueryfileTransStartByID(ByVal fileTransStart As Date, ByVal id As Decimal) As Integer
        Return Me.Update(Function(r) HasID(r, id), "fileTransStart", fileTransStart)
    End Function

    Public Function UpdateQueryupfileSizeByConditional(ByVal fileSize As Integer, ByVal id As Decimal) As Integer
        Return Me.Update(Function(r) HasID(r, id), "filesize", fileSize)
    End Function

    Public Function UpdateUploadFlagByConditional(ByVal UserID As String, ByVal uploadFlag As String, ByVal caseSerialNo As String, ByVal docTypeId As Decimal, ByVal fileRealName As String) As Integer
        Return Me.Update(Function(r) r("uploaduserid").Equals(UserID) AndAlso r("caseserialno").Equals(caseSerialNo) AndAlso r("doctype_id").Equals(CInt(docTypeId)) AndAlso r("filerealname").Equals(fileRealName), "uploadflag", uploadFlag)
    End Function

    ''' <summary>Marks the file as transferred: filetransflag "1".</summary>
    Public Function UpdatefileTransFlagByID(ByVal ID As Decimal) As Integer
        Return Me.Update(Function(r) HasID(r, ID), "filetransflag", "1")
    End Function
End Class
