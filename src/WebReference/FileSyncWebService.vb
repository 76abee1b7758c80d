' Wraps a remote SOAP web service so the rest of the program can call each of its operations
' either as a blocking function or as a fire-and-forget call that later raises a matching
' Completed event. The blocking functions pack their arguments into an object array, pass it to
' the inherited Invoke, and cast the first result back to the declared return type. Each
' asynchronous call reaches the server through InvokeAsync and returns through a private callback
' that converts the framework's completion arguments into an operation-specific event. The
' constructor, the shadowed Url and UseDefaultCredentials properties and one private flag work
' together so that Windows credentials are sent only while the endpoint is a localhost address on
' a high port, unless a caller has set the credentials choice explicitly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' The binding attribute ties the SOAP actions on the methods below to a named service binding,
    ''' and the debugger attribute makes the debugger step over this class's code instead of into
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FileSyncWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class FileSyncWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field caches the delegate passed to InvokeAsync for one
        ''' operation; it starts as Nothing and is filled on that operation's first asynchronous
        ''' call, so later calls reuse one delegate instead of allocating a new one.
        ''' </summary>
        Private GetScalarQueryVersionByAPNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertCcm_attachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Getccm_DocTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateQueryfileTransStartByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateQueryupfileSizeByConditionalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilesByUserIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServerSettingByServerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUploadFlagByConditionalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatefileTransFlagByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDataBySYS1001OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDataBycasenoAndseriesofcaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginSystemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credential setting was chosen deliberately. While it stays False,
        ''' moving the Url from a local endpoint to a remote one switches default credentials back
        ''' off; once True, the Url setter leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run before Url is assigned, because the shadowed setter
            ' reads MyBase.Url.
            MyBase.New
            ' Assigning through the shadowed Url property runs its setter; MyBase.Url is still
            ' Nothing here, so IsLocalFileSystemWebService returns False for it and the credential
            ' reset in the setter is skipped.
            Me.Url = Global.QUATETIA.My.MySettings.Default.TBFPAP_WebReference_FileSyncWebService
            ' A localhost endpoint on a port of 1024 or above gets the current user's Windows
            ' credentials automatically. The flag stays False so that a later move to a remote Url
            ' can undo this automatic choice.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This writes the private field directly, not the shadowed property, because the
                ' property setter would force the flag to True.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting Url the credential choice is treated as settled, so no
                ' later Url change will ever reset UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that each change of endpoint can decide whether credentials that
        ''' were switched on automatically should be dropped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly, so the explicit-choice flag stays False and a
                    ' later move back to a local Url does not switch credentials on again.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the old one has been checked, because the
                ' test above needs the previous MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment made by a caller counts as deliberate and
        ''' is not overridden by later Url changes.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once this is set to True it never goes back to False within this class, so the
                ' caller's choice survives every later Url assignment.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetScalarQueryVersionByAPNameCompleted As GetScalarQueryVersionByAPNameCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertCcm_attachmentsCompleted As InsertCcm_attachmentsCompletedEventHandler
        
        '''<remarks/>
        Public Event Getccm_DocTypeCompleted As Getccm_DocTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateQueryfileTransStartByIDCompleted As UpdateQueryfileTransStartByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateQueryupfileSizeByConditionalCompleted As UpdateQueryupfileSizeByConditionalCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFilesByUserIDCompleted As GetFilesByUserIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetServerSettingByServerIDCompleted As GetServerSettingByServerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateUploadFlagByConditionalCompleted As UpdateUploadFlagByConditionalCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdatefileTransFlagByIDCompleted As UpdatefileTransFlagByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDataBySYS1001Completed As GetDataBySYS1001CompletedEventHandler
        
        '''<remarks/>
        Public Event GetDataBycasenoAndseriesofcaseCompleted As GetDataBycasenoAndseriesofcaseCompletedEventHandler
        
        '''<remarks/>
        Public Event LoginSystemCompleted As LoginSystemCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScalarQueryVersionByAPName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScalarQueryVersionByAPName(ByVal APName As String) As String
            ' Blocks the calling thread until the server answers. The operation name and the order
            ' of values in the array must match the SOAP action declared above, because Invoke
            ' serializes the array positionally into the request. A SOAP fault or a transport
            ' failure surfaces here as an exception.
            Dim results() As Object = Me.Invoke("GetScalarQueryVersionByAPName", New Object() {APName})
            ' The reply's first element is the return value; if the server sends none, CType on
            ' Nothing gives Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetScalarQueryVersionByAPNameAsync(ByVal APName As String)
            ' Passing Nothing as userState means this call cannot be targeted individually by
            ' CancelAsync.
            Me.GetScalarQueryVersionByAPNameAsync(APName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetScalarQueryVersionByAPNameAsync(ByVal APName As String, ByVal userState As Object)
            ' The delegate is created on first use only, so every asynchronous call to this
            ' operation shares one callback instance.
            If (Me.GetScalarQueryVersionByAPNameOperationCompleted Is Nothing) Then
                Me.GetScalarQueryVersionByAPNameOperationCompleted = AddressOf Me.OnGetScalarQueryVersionByAPNameOperationCompleted
            End If
            ' Returns at once. The framework later invokes the cached callback with the outcome,
            ' and userState travels with the request so the caller can match the completion to
            ' this call and pass the same object to CancelAsync.
            Me.InvokeAsync("GetScalarQueryVersionByAPName", New Object() {APName}, Me.GetScalarQueryVersionByAPNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous call to this operation finishes, whether it succeeded, failed
        ''' or was cancelled, and turns the framework's untyped argument into the operation's own
        ''' event.
        ''' </summary>
        Private Sub OnGetScalarQueryVersionByAPNameOperationCompleted(ByVal arg As Object)
            ' GetScalarQueryVersionByAPNameCompletedEvent is the hidden delegate field behind the
            ' event; when no handler is attached, the outcome is discarded and nothing is built.
            If (Not (Me.GetScalarQueryVersionByAPNameCompletedEvent) Is Nothing) Then
                ' The framework hands over an InvokeCompletedEventArgs boxed as Object, so it is
                ' cast back before its fields are read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancellation status are passed on to handlers rather than thrown
                ' here, so a failed call shows up only as a populated Error in the handler's
                ' arguments.
                RaiseEvent GetScalarQueryVersionByAPNameCompleted(Me, New GetScalarQueryVersionByAPNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertCcm_attachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertCcm_attachments(ByVal caseserialno As String, ByVal filerealname As String, ByVal filetype As String, ByVal uploadflag As String, ByVal uploaduserid As String, ByVal filesourcesrv As String, ByVal filesourcepath As String, ByVal filepurposesrv As String, ByVal filepurposepath As String, ByVal filetranstype As String, ByVal filetransflag As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filesize As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal doctype_id As System.Nullable(Of Integer), ByVal caseno As String, ByVal seriesofcase As String, ByVal companyno As String, ByVal doctypename As String) As Integer
            ' All seventeen values are sent in this exact order. Because of the IsNullable
            ' attribute, a filesize or doctype_id without a value is written as an explicit nil
            ' element instead of being left out of the request.
            Dim results() As Object = Me.Invoke("InsertCcm_attachments", New Object() {caseserialno, filerealname, filetype, uploadflag, uploaduserid, filesourcesrv, filesourcepath, filepurposesrv, filepurposepath, filetranstype, filetransflag, filesize, doctype_id, caseno, seriesofcase, companyno, doctypename})
            ' The Integer reply is unboxed directly; a missing reply would make this cast yield
            ' zero rather than fail.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertCcm_attachmentsAsync(ByVal caseserialno As String, ByVal filerealname As String, ByVal filetype As String, ByVal uploadflag As String, ByVal uploaduserid As String, ByVal filesourcesrv As String, ByVal filesourcepath As String, ByVal filepurposesrv As String, ByVal filepurposepath As String, ByVal filetranstype As String, ByVal filetransflag As String, ByVal filesize As System.Nullable(Of Integer), ByVal doctype_id As System.Nullable(Of Integer), ByVal caseno As String, ByVal seriesofcase As String, ByVal companyno As String, ByVal doctypename As String)
            ' Forwards every argument unchanged and adds Nothing as userState, so this form cannot
            ' be cancelled on its own.
            Me.InsertCcm_attachmentsAsync(caseserialno, filerealname, filetype, uploadflag, uploaduserid, filesourcesrv, filesourcepath, filepurposesrv, filepurposepath, filetranstype, filetransflag, filesize, doctype_id, caseno, seriesofcase, companyno, doctypename, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertCcm_attachmentsAsync(ByVal caseserialno As String, ByVal filerealname As String, ByVal filetype As String, ByVal uploadflag As String, ByVal uploaduserid As String, ByVal filesourcesrv As String, ByVal filesourcepath As String, ByVal filepurposesrv As String, ByVal filepurposepath As String, ByVal filetranstype As String, ByVal filetransflag As String, ByVal filesize As System.Nullable(Of Integer), ByVal doctype_id As System.Nullable(Of Integer), ByVal caseno As String, ByVal seriesofcase As String, ByVal companyno As String, ByVal doctypename As String, ByVal userState As Object)
            ' The same lazy, once-only delegate caching as the other operations, kept in its own
            ' field.
            If (Me.InsertCcm_attachmentsOperationCompleted Is Nothing) Then
                Me.InsertCcm_attachmentsOperationCompleted = AddressOf Me.OnInsertCcm_attachmentsOperationCompleted
            End If
            ' The asynchronous form packs the same seventeen values in the same order as the
            ' blocking call above, so the two stay interchangeable on the wire.
            Me.InvokeAsync("InsertCcm_attachments", New Object() {caseserialno, filerealname, filetype, uploadflag, uploaduserid, filesourcesrv, filesourcepath, filepurposesrv, filepurposepath, filetranstype, filetransflag, filesize, doctype_id, caseno, seriesofcase, companyno, doctypename}, Me.InsertCcm_attachmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion of an asynchronous insert into InsertCcm_attachmentsCompleted;
        ''' handlers get the Integer result, error, cancellation flag and userState together.
        ''' </summary>
        Private Sub OnInsertCcm_attachmentsOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler has subscribed to InsertCcm_attachmentsCompleted.
            If (Not (Me.InsertCcm_attachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to the event arguments as it stands; the typed
                ' result is extracted there.
                RaiseEvent InsertCcm_attachmentsCompleted(Me, New InsertCcm_attachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Getccm_DocType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Getccm_DocType() As System.Data.DataTable
            ' New Object(-1) {} is an empty array, so the request carries no parameters for this
            ' operation.
            Dim results() As Object = Me.Invoke("Getccm_DocType", New Object(-1) {})
            ' The reply is deserialized into a DataTable; if the server returns none, the cast
            ' gives Nothing and callers must check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Getccm_DocTypeAsync()
            ' Starts the parameterless call with no userState.
            Me.Getccm_DocTypeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Getccm_DocTypeAsync(ByVal userState As Object)
            ' Lazily fills Getccm_DocTypeOperationCompleted the first time an asynchronous call is
            ' made.
            If (Me.Getccm_DocTypeOperationCompleted Is Nothing) Then
                Me.Getccm_DocTypeOperationCompleted = AddressOf Me.OnGetccm_DocTypeOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking form and returns without
            ' waiting.
            Me.InvokeAsync("Getccm_DocType", New Object(-1) {}, Me.Getccm_DocTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Getccm_DocTypeCompleted only when a handler is attached, passing the table
        ''' together with the error and cancellation status.
        ''' </summary>
        Private Sub OnGetccm_DocTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.Getccm_DocTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Getccm_DocTypeCompleted(Me, New Getccm_DocTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQueryfileTransStartByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateQueryfileTransStartByID(ByVal fileTransStart As Date, ByVal id As Decimal) As Integer
            ' The timestamp and the Decimal id are serialized in that order; the Integer returned
            ' is whatever count or code the server reports.
            Dim results() As Object = Me.Invoke("UpdateQueryfileTransStartByID", New Object() {fileTransStart, id})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateQueryfileTransStartByIDAsync(ByVal fileTransStart As Date, ByVal id As Decimal)
            ' Supplies Nothing as userState, so this call shares the uncancellable, unidentified
            ' path.
            Me.UpdateQueryfileTransStartByIDAsync(fileTransStart, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateQueryfileTransStartByIDAsync(ByVal fileTransStart As Date, ByVal id As Decimal, ByVal userState As Object)
            ' Caches the completion delegate for this update on first use.
            If (Me.UpdateQueryfileTransStartByIDOperationCompleted Is Nothing) Then
                Me.UpdateQueryfileTransStartByIDOperationCompleted = AddressOf Me.OnUpdateQueryfileTransStartByIDOperationCompleted
            End If
            ' Queues the update and returns immediately; the outcome arrives only through
            ' UpdateQueryfileTransStartByIDCompleted.
            Me.InvokeAsync("UpdateQueryfileTransStartByID", New Object() {fileTransStart, id}, Me.UpdateQueryfileTransStartByIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the completion into this operation's own event arguments when someone is
        ''' listening.
        ''' </summary>
        Private Sub OnUpdateQueryfileTransStartByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateQueryfileTransStartByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateQueryfileTransStartByIDCompleted(Me, New UpdateQueryfileTransStartByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQueryupfileSizeByConditional", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateQueryupfileSizeByConditional(ByVal fileSize As Integer, ByVal id As Decimal) As Integer
            ' Sends the size before the id; swapping them would compile only if the types matched,
            ' and here they differ, so the order is enforced by the signature.
            Dim results() As Object = Me.Invoke("UpdateQueryupfileSizeByConditional", New Object() {fileSize, id})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateQueryupfileSizeByConditionalAsync(ByVal fileSize As Integer, ByVal id As Decimal)
            ' Forwards to the userState overload with Nothing.
            Me.UpdateQueryupfileSizeByConditionalAsync(fileSize, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateQueryupfileSizeByConditionalAsync(ByVal fileSize As Integer, ByVal id As Decimal, ByVal userState As Object)
            ' The callback delegate is built once and reused for every later call to this update.
            If (Me.UpdateQueryupfileSizeByConditionalOperationCompleted Is Nothing) Then
                Me.UpdateQueryupfileSizeByConditionalOperationCompleted = AddressOf Me.OnUpdateQueryupfileSizeByConditionalOperationCompleted
            End If
            ' The asynchronous request carries the same two values in the same order as the
            ' blocking one.
            Me.InvokeAsync("UpdateQueryupfileSizeByConditional", New Object() {fileSize, id}, Me.UpdateQueryupfileSizeByConditionalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fires UpdateQueryupfileSizeByConditionalCompleted with the raw results, error,
        ''' cancellation flag and userState.
        ''' </summary>
        Private Sub OnUpdateQueryupfileSizeByConditionalOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateQueryupfileSizeByConditionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateQueryupfileSizeByConditionalCompleted(Me, New UpdateQueryupfileSizeByConditionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilesByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilesByUserID(ByVal UserID As String) As System.Data.DataTable
            ' Returns the server's table for one user id; a Nothing id is still sent and the
            ' server decides how to treat it.
            Dim results() As Object = Me.Invoke("GetFilesByUserID", New Object() {UserID})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFilesByUserIDAsync(ByVal UserID As String)
            ' The short overload exists only to default userState to Nothing.
            Me.GetFilesByUserIDAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFilesByUserIDAsync(ByVal UserID As String, ByVal userState As Object)
            ' Lazily assigns the shared callback for this query.
            If (Me.GetFilesByUserIDOperationCompleted Is Nothing) Then
                Me.GetFilesByUserIDOperationCompleted = AddressOf Me.OnGetFilesByUserIDOperationCompleted
            End If
            ' Starts the query without blocking; rows reach the caller through
            ' GetFilesByUserIDCompleted.
            Me.InvokeAsync("GetFilesByUserID", New Object() {UserID}, Me.GetFilesByUserIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing unless a handler is subscribed, so unobserved asynchronous queries finish
        ''' silently.
        ''' </summary>
        Private Sub OnGetFilesByUserIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFilesByUserIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFilesByUserIDCompleted(Me, New GetFilesByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetServerSettingByServerID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServerSettingByServerID(ByVal ServerID As String) As System.Data.DataTable
            ' Fetches a table keyed by the server id string; the reply is cast without checking
            ' its shape.
            Dim results() As Object = Me.Invoke("GetServerSettingByServerID", New Object() {ServerID})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetServerSettingByServerIDAsync(ByVal ServerID As String)
            ' Defaults userState to Nothing.
            Me.GetServerSettingByServerIDAsync(ServerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetServerSettingByServerIDAsync(ByVal ServerID As String, ByVal userState As Object)
            ' Creates the completion delegate on the first asynchronous call only.
            If (Me.GetServerSettingByServerIDOperationCompleted Is Nothing) Then
                Me.GetServerSettingByServerIDOperationCompleted = AddressOf Me.OnGetServerSettingByServerIDOperationCompleted
            End If
            ' Queues the request and hands completion to
            ' OnGetServerSettingByServerIDOperationCompleted.
            Me.InvokeAsync("GetServerSettingByServerID", New Object() {ServerID}, Me.GetServerSettingByServerIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetServerSettingByServerIDCompleted with the framework's outcome when a handler
        ''' exists.
        ''' </summary>
        Private Sub OnGetServerSettingByServerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServerSettingByServerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServerSettingByServerIDCompleted(Me, New GetServerSettingByServerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUploadFlagByConditional", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateUploadFlagByConditional(ByVal UserID As String, ByVal uploadFlag As String, ByVal caseSerialNo As String, ByVal docTypeId As Decimal, ByVal fileRealName As String) As Integer
            ' Five values are sent positionally: user id, flag, case serial number, Decimal
            ' document type id and file name, in that order.
            Dim results() As Object = Me.Invoke("UpdateUploadFlagByConditional", New Object() {UserID, uploadFlag, caseSerialNo, docTypeId, fileRealName})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateUploadFlagByConditionalAsync(ByVal UserID As String, ByVal uploadFlag As String, ByVal caseSerialNo As String, ByVal docTypeId As Decimal, ByVal fileRealName As String)
            ' Passes the five values through unchanged with no userState.
            Me.UpdateUploadFlagByConditionalAsync(UserID, uploadFlag, caseSerialNo, docTypeId, fileRealName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUploadFlagByConditionalAsync(ByVal UserID As String, ByVal uploadFlag As String, ByVal caseSerialNo As String, ByVal docTypeId As Decimal, ByVal fileRealName As String, ByVal userState As Object)
            ' Lazy, once-only delegate setup, the same as every other operation.
            If (Me.UpdateUploadFlagByConditionalOperationCompleted Is Nothing) Then
                Me.UpdateUploadFlagByConditionalOperationCompleted = AddressOf Me.OnUpdateUploadFlagByConditionalOperationCompleted
            End If
            ' The argument order must stay identical to the blocking call, since the same SOAP
            ' action receives both.
            Me.InvokeAsync("UpdateUploadFlagByConditional", New Object() {UserID, uploadFlag, caseSerialNo, docTypeId, fileRealName}, Me.UpdateUploadFlagByConditionalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns completion into UpdateUploadFlagByConditionalCompleted, carrying errors instead of
        ''' throwing them.
        ''' </summary>
        Private Sub OnUpdateUploadFlagByConditionalOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateUploadFlagByConditionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateUploadFlagByConditionalCompleted(Me, New UpdateUploadFlagByConditionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatefileTransFlagByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatefileTransFlagByID(ByVal ID As Decimal) As Integer
            ' Sends only the Decimal id and returns the server's Integer reply.
            Dim results() As Object = Me.Invoke("UpdatefileTransFlagByID", New Object() {ID})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatefileTransFlagByIDAsync(ByVal ID As Decimal)
            ' Uses Nothing as userState.
            Me.UpdatefileTransFlagByIDAsync(ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatefileTransFlagByIDAsync(ByVal ID As Decimal, ByVal userState As Object)
            ' Builds this operation's callback delegate once.
            If (Me.UpdatefileTransFlagByIDOperationCompleted Is Nothing) Then
                Me.UpdatefileTransFlagByIDOperationCompleted = AddressOf Me.OnUpdatefileTransFlagByIDOperationCompleted
            End If
            ' Fires the update without waiting for it to finish.
            Me.InvokeAsync("UpdatefileTransFlagByID", New Object() {ID}, Me.UpdatefileTransFlagByIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished call to UpdatefileTransFlagByIDCompleted handlers, if any.
        ''' </summary>
        Private Sub OnUpdatefileTransFlagByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatefileTransFlagByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatefileTransFlagByIDCompleted(Me, New UpdatefileTransFlagByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataBySYS1001", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataBySYS1001() As System.Data.DataTable
            ' Takes no parameters, so an empty array is sent, and the reply is cast to a DataTable
            ' that may be Nothing.
            Dim results() As Object = Me.Invoke("GetDataBySYS1001", New Object(-1) {})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDataBySYS1001Async()
            ' Forwards with a Nothing userState.
            Me.GetDataBySYS1001Async(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDataBySYS1001Async(ByVal userState As Object)
            ' Caches the completion delegate on the first asynchronous request.
            If (Me.GetDataBySYS1001OperationCompleted Is Nothing) Then
                Me.GetDataBySYS1001OperationCompleted = AddressOf Me.OnGetDataBySYS1001OperationCompleted
            End If
            ' Starts the parameterless query asynchronously.
            Me.InvokeAsync("GetDataBySYS1001", New Object(-1) {}, Me.GetDataBySYS1001OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDataBySYS1001Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnGetDataBySYS1001OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDataBySYS1001CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDataBySYS1001Completed(Me, New GetDataBySYS1001CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataBycasenoAndseriesofcase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataBycasenoAndseriesofcase(ByVal caseno As String, ByVal seriesofcase As String) As System.Data.DataTable
            ' Case number and series are sent in that order, and the matching rows come back as
            ' one DataTable.
            Dim results() As Object = Me.Invoke("GetDataBycasenoAndseriesofcase", New Object() {caseno, seriesofcase})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDataBycasenoAndseriesofcaseAsync(ByVal caseno As String, ByVal seriesofcase As String)
            ' Defaults userState to Nothing.
            Me.GetDataBycasenoAndseriesofcaseAsync(caseno, seriesofcase, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDataBycasenoAndseriesofcaseAsync(ByVal caseno As String, ByVal seriesofcase As String, ByVal userState As Object)
            ' Lazily creates the completion callback for this query.
            If (Me.GetDataBycasenoAndseriesofcaseOperationCompleted Is Nothing) Then
                Me.GetDataBycasenoAndseriesofcaseOperationCompleted = AddressOf Me.OnGetDataBycasenoAndseriesofcaseOperationCompleted
            End If
            ' The asynchronous form keeps the same argument order as the blocking one.
            Me.InvokeAsync("GetDataBycasenoAndseriesofcase", New Object() {caseno, seriesofcase}, Me.GetDataBycasenoAndseriesofcaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the finished lookup to GetDataBycasenoAndseriesofcaseCompleted handlers.
        ''' </summary>
        Private Sub OnGetDataBycasenoAndseriesofcaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDataBycasenoAndseriesofcaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDataBycasenoAndseriesofcaseCompleted(Me, New GetDataBycasenoAndseriesofcaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoginSystem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginSystem(ByVal UserID As String, ByVal PWD As String) As Boolean
            ' Sends the user id and password as two plain string parameters and blocks until the
            ' server answers.
            Dim results() As Object = Me.Invoke("LoginSystem", New Object() {UserID, PWD})
            ' The reply is unboxed to Boolean; a missing value would cast to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoginSystemAsync(ByVal UserID As String, ByVal PWD As String)
            ' Forwards both credentials with a Nothing userState.
            Me.LoginSystemAsync(UserID, PWD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoginSystemAsync(ByVal UserID As String, ByVal PWD As String, ByVal userState As Object)
            ' Creates the login completion delegate once and reuses it.
            If (Me.LoginSystemOperationCompleted Is Nothing) Then
                Me.LoginSystemOperationCompleted = AddressOf Me.OnLoginSystemOperationCompleted
            End If
            ' Starts the login without blocking; the outcome is reported through
            ' LoginSystemCompleted.
            Me.InvokeAsync("LoginSystem", New Object() {UserID, PWD}, Me.LoginSystemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LoginSystemCompleted when subscribed, so a failed network call shows up as Error
        ''' rather than as a False result.
        ''' </summary>
        Private Sub OnLoginSystemOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginSystemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginSystemCompleted(Me, New LoginSystemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base method, which cancels the pending asynchronous call started
            ' with this same userState; that call's Completed event then reports Cancelled as
            ' True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local service on a non-privileged port; only this
        ''' check controls when the constructor and the Url setter change default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string counts as not local, which lets the Url setter test the
            ' still-unset base Url during construction.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for relative or malformed strings, so such a Url fails
            ' here instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host or port, including localhost on a port below 1024, is treated as
            ' remote.
            Return false
        End Function
    End Class
    
End Namespace
