' Calls a remote SOAP web service over HTTP and gives each of its operations one blocking method
' and two event-based asynchronous overloads. A blocking call puts its arguments into an object
' array in declaration order and passes it to the base protocol's Invoke. It then casts the first
' element of the returned array to the declared type. An asynchronous call creates its completion
' callback once, starts InvokeAsync with the same argument array, and on completion wraps the base
' completion data in a typed EventArgs class whose Result property rethrows any failure before
' returning the value. The endpoint address comes from application settings. A flag shared by the
' constructor, Url and UseDefaultCredentials decides whether the process's default network
' credentials are dropped when the address moves away from a local server.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    ''' <summary>
    ''' Client proxy for the service's document/literal operations. SoapHttpClientProtocol supplies
    ''' the transport, the XmlSerializer-based message building, and Invoke, InvokeAsync,
    ''' CancelAsync and Timeout. Each public operation method carries a SoapDocumentMethodAttribute
    ''' naming its SOAPAction and the request and response namespaces. Wrapped style puts the
    ''' parameters inside one element named after the operation, so parameter names and order are
    ''' part of the wire format. Renaming or reordering them changes the messages the server
    ''' receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WS_DRAVADEX_QUANETIASoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class WS_DRAVADEX_QUANETIA
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds one completion callback per operation. Each field starts as Nothing and is filled
        ''' the first time the matching Async overload runs, then reused by later calls. Each one
        ''' points at the private On...OperationCompleted method of the same operation, which
        ''' converts the base completion data into that operation's event.
        ''' </summary>
        Private LoginTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used only by the Login async overload. It stays Nothing until the first LoginAsync call.
        ''' </summary>
        Private LoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Run_SqlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_return_SqlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_DataTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_T_CODING2_FieldByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_T_CODING_FieldByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Run_Sql_Store_Procedure_EndOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Run_Sql_Store_ProcedureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDataSet1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDataSet2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_T_CODINGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_T_CODING1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_T_CODING2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Run_Sql_CMDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Run_Sql_CMD2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the binary-parameter operation. It is shared by every Run_Sql_BINAsync call
        ''' made on this instance.
        ''' </summary>
        Private Run_Sql_BINOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the file-saving operation. It is filled on the first Run_Sql_SaveFileAsync
        ''' call, like the other callback fields.
        ''' </summary>
        Private Run_Sql_SaveFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Run_Sql_SaveFile2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials through this class, or when the
        ''' constructor found a non-local address. It is False only while the constructor's
        ''' automatic choice of default credentials for a local address is still in force. The Url
        ''' setter reads it to decide whether to undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds the proxy with its address taken from application settings. Assigning Me.Url here
        ''' goes through the shadowing setter below, not straight to the base property.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The settings value is the only source of the starting address. Change the setting or
            ' assign Url afterwards to point the proxy at another server.
            Me.Url = Global.Update_QUANETIA.My.MySettings.Default.Update_WebReference_WS_DRAVADEX_QUANETIA
            ' For a local address (host localhost, port 1024 or higher), default credentials are
            ' turned on automatically. That assignment goes through the shadowing
            ' UseDefaultCredentials setter, which marks the flag True. The next line must
            ' therefore follow it to mark the choice as automatic again. If the order were
            ' swapped, the flag would stay True and a later move to a remote Url would keep
            ' sending default credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the flag is set to True. The Url setter then never
                ' changes credentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides. Only code that holds a
        ''' WS_DRAVADEX_QUANETIA-typed reference runs this setter. A reference typed as the base
        ''' protocol reaches the base Url directly and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base address is replaced only after the check, because the check compares
                ' the old base value with the incoming one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the value already in place, marks the flag True. From then on
        ''' Url changes never alter credentials for this instance.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' One event per operation. Each is raised from the matching On...OperationCompleted method
        ''' only when at least one handler is attached. Handlers must be attached before the call
        ''' completes. If none is attached, the outcome, including any error, is dropped without
        ''' notice.
        ''' </summary>
        Public Event LoginTestCompleted As LoginTestCompletedEventHandler
        
        Public Event LoginCompleted As LoginCompletedEventHandler
        
        Public Event Run_SqlCompleted As Run_SqlCompletedEventHandler
        
        Public Event Get_return_SqlCompleted As Get_return_SqlCompletedEventHandler
        
        Public Event Get_DataTableCompleted As Get_DataTableCompletedEventHandler
        
        Public Event Update_T_CODING2_FieldByIDCompleted As Update_T_CODING2_FieldByIDCompletedEventHandler
        
        Public Event Update_T_CODING_FieldByIDCompleted As Update_T_CODING_FieldByIDCompletedEventHandler
        
        Public Event Run_Sql_Store_Procedure_EndCompleted As Run_Sql_Store_Procedure_EndCompletedEventHandler
        
        Public Event Run_Sql_Store_ProcedureCompleted As Run_Sql_Store_ProcedureCompletedEventHandler
        
        Public Event GetDataSetCompleted As GetDataSetCompletedEventHandler
        
        Public Event GetDataSet1Completed As GetDataSet1CompletedEventHandler
        
        Public Event GetDataSet2Completed As GetDataSet2CompletedEventHandler
        
        Public Event Update_T_CODINGCompleted As Update_T_CODINGCompletedEventHandler
        
        Public Event Update_T_CODING1Completed As Update_T_CODING1CompletedEventHandler
        
        Public Event Update_T_CODING2Completed As Update_T_CODING2CompletedEventHandler
        
        Public Event Run_Sql_CMDCompleted As Run_Sql_CMDCompletedEventHandler
        
        Public Event Run_Sql_CMD2Completed As Run_Sql_CMD2CompletedEventHandler
        
        Public Event Run_Sql_BINCompleted As Run_Sql_BINCompletedEventHandler
        
        Public Event Run_Sql_SaveFileCompleted As Run_Sql_SaveFileCompletedEventHandler
        
        Public Event Run_Sql_SaveFile2Completed As Run_Sql_SaveFile2CompletedEventHandler
        
        ''' <summary>
        ''' Operation with no parameters that returns a string. A missing or nil response element
        ''' comes back as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoginTest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginTest() As String
            ' New Object(-1) {} is a zero-length array (upper bound -1), so the request wrapper
            ' element has no children. Invoke finds the serialization metadata by the method name
            ' passed as the first argument. That name must match this method's name exactly, or
            ' the lookup fails at run time.
            Dim results() As Object = Me.Invoke("LoginTest", New Object(-1) {})
            ' The response array holds one element per return value. This operation has only the
            ' return value, so index 0 is the string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Such a call cannot be singled out
        ''' later by CancelAsync with a distinct state object.
        ''' </summary>
        Public Overloads Sub LoginTestAsync()
            Me.LoginTestAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once. The result arrives through LoginTestCompleted.
        ''' </summary>
        Public Overloads Sub LoginTestAsync(ByVal userState As Object)
            ' Creates the delegate only on first use. Every later LoginTestAsync call reuses it,
            ' so all of them complete through the same handler.
            If (Me.LoginTestOperationCompleted Is Nothing) Then
                Me.LoginTestOperationCompleted = AddressOf Me.OnLoginTestOperationCompleted
            End If
            ' InvokeAsync records the caller's synchronization context. The completion callback is
            ' posted back to it, so in a Windows Forms or WPF program the event handlers run on
            ' the thread that started the call. The userState comes back unchanged in the event
            ' arguments and lets the caller tell overlapping calls apart.
            Me.InvokeAsync("LoginTest", New Object(-1) {}, Me.LoginTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base completion callback to the typed public event.
        ''' </summary>
        Private Sub OnLoginTestOperationCompleted(ByVal arg As Object)
            ' LoginTestCompletedEvent is the backing delegate field Visual Basic creates for the
            ' LoginTestCompleted event. It is Nothing when no handler is attached, and in that
            ' case the result is not wrapped at all.
            If (Not (Me.LoginTestCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here. It carries the
                ' response array or the exception, the cancelled flag, and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginTestCompleted(Me, New LoginTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three values. pCode is typed Object, so it is written as an anyType element with
        ''' an xsi:type matching its run-time type. That type must be one the XmlSerializer knows,
        ''' such as String or Integer. An instance of an unregistered class makes serialization
        ''' throw before anything is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Login", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Login(ByVal pCode As Object, ByVal pUser As String, ByVal pPassword As String) As String
            ' The array order (pCode, pUser, pPassword) must match the parameter order of this
            ' method, because the serializer pairs array slots with parameter metadata by
            ' position.
            Dim results() As Object = Me.Invoke("Login", New Object() {pCode, pUser, pPassword})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal pCode As Object, ByVal pUser As String, ByVal pPassword As String)
            Me.LoginAsync(pCode, pUser, pPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same argument order as the blocking Login. A different order would put values
        ''' into the wrong wrapper elements.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal pCode As Object, ByVal pUser As String, ByVal pPassword As String, ByVal userState As Object)
            If (Me.LoginOperationCompleted Is Nothing) Then
                Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
            End If
            ' Only one pending operation per userState value is allowed on this instance. Starting
            ' a second call with a userState that is still in use is rejected by the base class.
            Me.InvokeAsync("Login", New Object() {pCode, pUser, pPassword}, Me.LoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data into LoginCompletedEventArgs only when a handler is attached.
        ''' </summary>
        Private Sub OnLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the server's integer result. CType turns a missing value into 0, so 0 cannot be
        ''' told apart from an empty response here. ShowError is passed through as a string
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql(ByVal SQL_Excute As Object, ByVal ShowError As String) As Integer
            ' SQL_Excute is typed Object and goes out as anyType, like pCode in Login. ShowError
            ' follows it in the second slot.
            Dim results() As Object = Me.Invoke("Run_Sql", New Object() {SQL_Excute, ShowError})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Run_SqlAsync(ByVal SQL_Excute As Object, ByVal ShowError As String)
            Me.Run_SqlAsync(SQL_Excute, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two arguments in the same order as the blocking Run_Sql. The integer arrives
        ''' through Run_SqlCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub Run_SqlAsync(ByVal SQL_Excute As Object, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_SqlOperationCompleted Is Nothing) Then
                Me.Run_SqlOperationCompleted = AddressOf Me.OnRun_SqlOperationCompleted
            End If
            Me.InvokeAsync("Run_Sql", New Object() {SQL_Excute, ShowError}, Me.Run_SqlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Run_SqlCompleted with the typed wrapper. With no handlers, completion is silent.
        ''' </summary>
        Private Sub OnRun_SqlOperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_SqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_SqlCompleted(Me, New Run_SqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the deserialized value with no cast. With an anyType return, the xsi:type in the
        ''' response decides the .NET type, for example String or Integer. Content without an
        ''' xsi:type comes back as an array of XmlNode, so callers must check the run-time type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_return_Sql", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_return_Sql(ByVal SQL As Object, ByVal Convert2String As String, ByVal ShowError As String) As Object
            Dim results() As Object = Me.Invoke("Get_return_Sql", New Object() {SQL, Convert2String, ShowError})
            ' Handed back as received. Any conversion is left to the caller.
            Return results(0)
        End Function
        
        Public Overloads Sub Get_return_SqlAsync(ByVal SQL As Object, ByVal Convert2String As String, ByVal ShowError As String)
            Me.Get_return_SqlAsync(SQL, Convert2String, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Three arguments in the same order as the blocking call. Result on the event arguments is
        ''' also typed Object.
        ''' </summary>
        Public Overloads Sub Get_return_SqlAsync(ByVal SQL As Object, ByVal Convert2String As String, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Get_return_SqlOperationCompleted Is Nothing) Then
                Me.Get_return_SqlOperationCompleted = AddressOf Me.OnGet_return_SqlOperationCompleted
            End If
            Me.InvokeAsync("Get_return_Sql", New Object() {SQL, Convert2String, ShowError}, Me.Get_return_SqlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Get_return_Sql. Its event args apply no conversion either.
        ''' </summary>
        Private Sub OnGet_return_SqlOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_return_SqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_return_SqlCompleted(Me, New Get_return_SqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable rebuilt from the schema and rows in the response. Each call yields a
        ''' new table instance, not bound to any DataSet the caller already holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_DataTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_DataTable(ByVal sql As Object, ByVal ShowError As String) As System.Data.DataTable
            ' The first argument is typed Object and serialized as anyType. The second is the
            ' string ShowError.
            Dim results() As Object = Me.Invoke("Get_DataTable", New Object() {sql, ShowError})
            ' A response whose first element is not a DataTable makes this cast throw
            ' InvalidCastException. A nil element gives Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub Get_DataTableAsync(ByVal sql As Object, ByVal ShowError As String)
            Me.Get_DataTableAsync(sql, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as the blocking Get_DataTable. The table is read from
        ''' Get_DataTableCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub Get_DataTableAsync(ByVal sql As Object, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Get_DataTableOperationCompleted Is Nothing) Then
                Me.Get_DataTableOperationCompleted = AddressOf Me.OnGet_DataTableOperationCompleted
            End If
            Me.InvokeAsync("Get_DataTable", New Object() {sql, ShowError}, Me.Get_DataTableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Get_DataTable.
        ''' </summary>
        Private Sub OnGet_DataTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_DataTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_DataTableCompleted(Me, New Get_DataTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an identifier, a new value and a field name, and returns the server's Boolean.
        ''' pNewValue is typed Object and goes out with its run-time xsi:type. The twin
        ''' Update_T_CODING_FieldByID has the same signature. Only the operation name and SOAPAction
        ''' tell them apart, so swapping the two method names sends requests to the other server
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_T_CODING2_FieldByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_T_CODING2_FieldByID(ByVal pID As String, ByVal pNewValue As Object, ByVal pField As String) As Boolean
            Dim results() As Object = Me.Invoke("Update_T_CODING2_FieldByID", New Object() {pID, pNewValue, pField})
            ' A nil Boolean response converts to False through CType, the same as an explicit
            ' False from the server.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_T_CODING2_FieldByIDAsync(ByVal pID As String, ByVal pNewValue As Object, ByVal pField As String)
            Me.Update_T_CODING2_FieldByIDAsync(pID, pNewValue, pField, Nothing)
        End Sub
        
        ''' <summary>
        ''' Arguments go in the order pID, pNewValue, pField, matching the blocking method.
        ''' </summary>
        Public Overloads Sub Update_T_CODING2_FieldByIDAsync(ByVal pID As String, ByVal pNewValue As Object, ByVal pField As String, ByVal userState As Object)
            If (Me.Update_T_CODING2_FieldByIDOperationCompleted Is Nothing) Then
                Me.Update_T_CODING2_FieldByIDOperationCompleted = AddressOf Me.OnUpdate_T_CODING2_FieldByIDOperationCompleted
            End If
            Me.InvokeAsync("Update_T_CODING2_FieldByID", New Object() {pID, pNewValue, pField}, Me.Update_T_CODING2_FieldByIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Update_T_CODING2_FieldByID.
        ''' </summary>
        Private Sub OnUpdate_T_CODING2_FieldByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_T_CODING2_FieldByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_T_CODING2_FieldByIDCompleted(Me, New Update_T_CODING2_FieldByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twin of Update_T_CODING2_FieldByID with the same parameters and return type. It targets
        ''' a separately named operation on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_T_CODING_FieldByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_T_CODING_FieldByID(ByVal pID As String, ByVal pNewValue As Object, ByVal pField As String) As Boolean
            ' The literal operation name here is the only thing that routes this call. It must
            ' stay equal to this method's name for Invoke to find the metadata.
            Dim results() As Object = Me.Invoke("Update_T_CODING_FieldByID", New Object() {pID, pNewValue, pField})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_T_CODING_FieldByIDAsync(ByVal pID As String, ByVal pNewValue As Object, ByVal pField As String)
            Me.Update_T_CODING_FieldByIDAsync(pID, pNewValue, pField, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same three arguments plus userState. The Boolean is read from the event's Result.
        ''' </summary>
        Public Overloads Sub Update_T_CODING_FieldByIDAsync(ByVal pID As String, ByVal pNewValue As Object, ByVal pField As String, ByVal userState As Object)
            If (Me.Update_T_CODING_FieldByIDOperationCompleted Is Nothing) Then
                Me.Update_T_CODING_FieldByIDOperationCompleted = AddressOf Me.OnUpdate_T_CODING_FieldByIDOperationCompleted
            End If
            Me.InvokeAsync("Update_T_CODING_FieldByID", New Object() {pID, pNewValue, pField}, Me.Update_T_CODING_FieldByIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Update_T_CODING_FieldByID.
        ''' </summary>
        Private Sub OnUpdate_T_CODING_FieldByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_T_CODING_FieldByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_T_CODING_FieldByIDCompleted(Me, New Update_T_CODING_FieldByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two Object arrays, a procedure name, an integer count and ShowError, and returns a
        ''' Boolean. The arrays are written as sequences of anyType elements, each with its own
        ''' xsi:type. No client-side check ties the array lengths to each other or to
        ''' Tedad_Parameter. They are sent exactly as supplied, and the server interprets them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_Store_Procedure_End", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_Store_Procedure_End(ByVal pFIELD_ARRAY() As Object, ByVal pVALUE_ARRAY() As Object, ByVal Store_Procedure_Name As String, ByVal Tedad_Parameter As Integer, ByVal ShowError As String) As Boolean
            ' A Nothing array is sent as a nil element rather than an empty sequence. That is a
            ' different message, and the server may treat it differently.
            Dim results() As Object = Me.Invoke("Run_Sql_Store_Procedure_End", New Object() {pFIELD_ARRAY, pVALUE_ARRAY, Store_Procedure_Name, Tedad_Parameter, ShowError})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Run_Sql_Store_Procedure_EndAsync(ByVal pFIELD_ARRAY() As Object, ByVal pVALUE_ARRAY() As Object, ByVal Store_Procedure_Name As String, ByVal Tedad_Parameter As Integer, ByVal ShowError As String)
            Me.Run_Sql_Store_Procedure_EndAsync(pFIELD_ARRAY, pVALUE_ARRAY, Store_Procedure_Name, Tedad_Parameter, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same five arguments in the same order. The result arrives as a Boolean through the event
        ''' args.
        ''' </summary>
        Public Overloads Sub Run_Sql_Store_Procedure_EndAsync(ByVal pFIELD_ARRAY() As Object, ByVal pVALUE_ARRAY() As Object, ByVal Store_Procedure_Name As String, ByVal Tedad_Parameter As Integer, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_Store_Procedure_EndOperationCompleted Is Nothing) Then
                Me.Run_Sql_Store_Procedure_EndOperationCompleted = AddressOf Me.OnRun_Sql_Store_Procedure_EndOperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_Store_Procedure_End", New Object() {pFIELD_ARRAY, pVALUE_ARRAY, Store_Procedure_Name, Tedad_Parameter, ShowError}, Me.Run_Sql_Store_Procedure_EndOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_Store_Procedure_End.
        ''' </summary>
        Private Sub OnRun_Sql_Store_Procedure_EndOperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_Store_Procedure_EndCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_Store_Procedure_EndCompleted(Me, New Run_Sql_Store_Procedure_EndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list and return type as Run_Sql_Store_Procedure_End but calls a
        ''' separately named server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_Store_Procedure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_Store_Procedure(ByVal pFIELD_ARRAY() As Object, ByVal pVALUE_ARRAY() As Object, ByVal Store_Procedure_Name As String, ByVal Tedad_Parameter As Integer, ByVal ShowError As String) As Boolean
            Dim results() As Object = Me.Invoke("Run_Sql_Store_Procedure", New Object() {pFIELD_ARRAY, pVALUE_ARRAY, Store_Procedure_Name, Tedad_Parameter, ShowError})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Run_Sql_Store_ProcedureAsync(ByVal pFIELD_ARRAY() As Object, ByVal pVALUE_ARRAY() As Object, ByVal Store_Procedure_Name As String, ByVal Tedad_Parameter As Integer, ByVal ShowError As String)
            Me.Run_Sql_Store_ProcedureAsync(pFIELD_ARRAY, pVALUE_ARRAY, Store_Procedure_Name, Tedad_Parameter, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Run_Sql_Store_Procedure. It uses the same argument order and its own
        ''' completion callback.
        ''' </summary>
        Public Overloads Sub Run_Sql_Store_ProcedureAsync(ByVal pFIELD_ARRAY() As Object, ByVal pVALUE_ARRAY() As Object, ByVal Store_Procedure_Name As String, ByVal Tedad_Parameter As Integer, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_Store_ProcedureOperationCompleted Is Nothing) Then
                Me.Run_Sql_Store_ProcedureOperationCompleted = AddressOf Me.OnRun_Sql_Store_ProcedureOperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_Store_Procedure", New Object() {pFIELD_ARRAY, pVALUE_ARRAY, Store_Procedure_Name, Tedad_Parameter, ShowError}, Me.Run_Sql_Store_ProcedureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_Store_Procedure.
        ''' </summary>
        Private Sub OnRun_Sql_Store_ProcedureOperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_Store_ProcedureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_Store_ProcedureCompleted(Me, New Run_Sql_Store_ProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends seven arguments and returns a DataSet rebuilt from the response. Only PSelectSQL
        ''' is typed Object. The other six are strings placed in the order shown, so callers passing
        ''' positional arguments must keep that order. A Nothing string is sent as a nil element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataSet(ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal pWhereDelete As String, ByVal pWhereUpdate As String, ByVal pExceptFields As String, ByVal pCols As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetDataSet", New Object() {PSelectSQL, pNoeRecord, PTableName, pWhereDelete, pWhereUpdate, pExceptFields, pCols})
            ' Each call yields a new DataSet instance. Earlier results are not updated in place.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetDataSetAsync(ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal pWhereDelete As String, ByVal pWhereUpdate As String, ByVal pExceptFields As String, ByVal pCols As String)
            Me.GetDataSetAsync(PSelectSQL, pNoeRecord, PTableName, pWhereDelete, pWhereUpdate, pExceptFields, pCols, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven arguments plus userState. The DataSet is read from
        ''' GetDataSetCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub GetDataSetAsync(ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal pWhereDelete As String, ByVal pWhereUpdate As String, ByVal pExceptFields As String, ByVal pCols As String, ByVal userState As Object)
            If (Me.GetDataSetOperationCompleted Is Nothing) Then
                Me.GetDataSetOperationCompleted = AddressOf Me.OnGetDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetDataSet", New Object() {PSelectSQL, pNoeRecord, PTableName, pWhereDelete, pWhereUpdate, pExceptFields, pCols}, Me.GetDataSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for GetDataSet.
        ''' </summary>
        Private Sub OnGetDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDataSetCompleted(Me, New GetDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the first three of GetDataSet's parameters, in the same order, and calls a
        ''' separately named operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSet1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataSet1(ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetDataSet1", New Object() {PSelectSQL, pNoeRecord, PTableName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetDataSet1Async(ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String)
            Me.GetDataSet1Async(PSelectSQL, pNoeRecord, PTableName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of GetDataSet1.
        ''' </summary>
        Public Overloads Sub GetDataSet1Async(ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal userState As Object)
            If (Me.GetDataSet1OperationCompleted Is Nothing) Then
                Me.GetDataSet1OperationCompleted = AddressOf Me.OnGetDataSet1OperationCompleted
            End If
            Me.InvokeAsync("GetDataSet1", New Object() {PSelectSQL, pNoeRecord, PTableName}, Me.GetDataSet1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for GetDataSet1.
        ''' </summary>
        Private Sub OnGetDataSet1OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDataSet1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDataSet1Completed(Me, New GetDataSet1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only PSelectSQL and PTableName and returns a DataSet from its own server
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSet2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataSet2(ByVal PSelectSQL As Object, ByVal PTableName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetDataSet2", New Object() {PSelectSQL, PTableName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetDataSet2Async(ByVal PSelectSQL As Object, ByVal PTableName As String)
            Me.GetDataSet2Async(PSelectSQL, PTableName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of GetDataSet2.
        ''' </summary>
        Public Overloads Sub GetDataSet2Async(ByVal PSelectSQL As Object, ByVal PTableName As String, ByVal userState As Object)
            If (Me.GetDataSet2OperationCompleted Is Nothing) Then
                Me.GetDataSet2OperationCompleted = AddressOf Me.OnGetDataSet2OperationCompleted
            End If
            Me.InvokeAsync("GetDataSet2", New Object() {PSelectSQL, PTableName}, Me.GetDataSet2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for GetDataSet2.
        ''' </summary>
        Private Sub OnGetDataSet2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDataSet2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDataSet2Completed(Me, New GetDataSet2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends custDS together with seven descriptive arguments and returns a DataSet. The
        ''' DataSet is written with its schema and data, so row states such as added, modified and
        ''' deleted travel with it. The returned DataSet is a new deserialized instance, and the
        ''' caller's custDS is not changed or accepted by this call. The caller must adopt or merge
        ''' the returned one to see what the server produced. Here PSelectSQL is typed String,
        ''' unlike the Object-typed parameter in Update_T_CODING1 and Update_T_CODING2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_T_CODING", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_T_CODING(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As String, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal pWhereDelete As String, ByVal pWhereUpdate As String, ByVal pExceptFields As String, ByVal pCols As String) As System.Data.DataSet
            ' custDS must stay first in the array to match the first wrapper element. A Nothing
            ' DataSet goes out as a nil element.
            Dim results() As Object = Me.Invoke("Update_T_CODING", New Object() {custDS, PSelectSQL, pNoeRecord, PTableName, pWhereDelete, pWhereUpdate, pExceptFields, pCols})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Update_T_CODINGAsync(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As String, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal pWhereDelete As String, ByVal pWhereUpdate As String, ByVal pExceptFields As String, ByVal pCols As String)
            Me.Update_T_CODINGAsync(custDS, PSelectSQL, pNoeRecord, PTableName, pWhereDelete, pWhereUpdate, pExceptFields, pCols, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight arguments plus userState. The returned DataSet comes through the event args.
        ''' </summary>
        Public Overloads Sub Update_T_CODINGAsync(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As String, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal pWhereDelete As String, ByVal pWhereUpdate As String, ByVal pExceptFields As String, ByVal pCols As String, ByVal userState As Object)
            If (Me.Update_T_CODINGOperationCompleted Is Nothing) Then
                Me.Update_T_CODINGOperationCompleted = AddressOf Me.OnUpdate_T_CODINGOperationCompleted
            End If
            Me.InvokeAsync("Update_T_CODING", New Object() {custDS, PSelectSQL, pNoeRecord, PTableName, pWhereDelete, pWhereUpdate, pExceptFields, pCols}, Me.Update_T_CODINGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Update_T_CODING.
        ''' </summary>
        Private Sub OnUpdate_T_CODINGOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_T_CODINGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_T_CODINGCompleted(Me, New Update_T_CODINGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet with three further arguments, PSelectSQL being typed Object, and returns
        ''' a new DataSet. The caller's instance is left unchanged, as with Update_T_CODING.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_T_CODING1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_T_CODING1(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Update_T_CODING1", New Object() {custDS, PSelectSQL, pNoeRecord, PTableName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Update_T_CODING1Async(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String)
            Me.Update_T_CODING1Async(custDS, PSelectSQL, pNoeRecord, PTableName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Update_T_CODING1.
        ''' </summary>
        Public Overloads Sub Update_T_CODING1Async(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As Object, ByVal pNoeRecord As String, ByVal PTableName As String, ByVal userState As Object)
            If (Me.Update_T_CODING1OperationCompleted Is Nothing) Then
                Me.Update_T_CODING1OperationCompleted = AddressOf Me.OnUpdate_T_CODING1OperationCompleted
            End If
            Me.InvokeAsync("Update_T_CODING1", New Object() {custDS, PSelectSQL, pNoeRecord, PTableName}, Me.Update_T_CODING1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Update_T_CODING1.
        ''' </summary>
        Private Sub OnUpdate_T_CODING1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_T_CODING1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_T_CODING1Completed(Me, New Update_T_CODING1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Smallest variant of the DataSet update calls. It sends the DataSet, an Object-typed
        ''' PSelectSQL and a table name, and returns a new DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Update_T_CODING2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_T_CODING2(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As Object, ByVal PTableName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Update_T_CODING2", New Object() {custDS, PSelectSQL, PTableName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Update_T_CODING2Async(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As Object, ByVal PTableName As String)
            Me.Update_T_CODING2Async(custDS, PSelectSQL, PTableName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Update_T_CODING2.
        ''' </summary>
        Public Overloads Sub Update_T_CODING2Async(ByVal custDS As System.Data.DataSet, ByVal PSelectSQL As Object, ByVal PTableName As String, ByVal userState As Object)
            If (Me.Update_T_CODING2OperationCompleted Is Nothing) Then
                Me.Update_T_CODING2OperationCompleted = AddressOf Me.OnUpdate_T_CODING2OperationCompleted
            End If
            Me.InvokeAsync("Update_T_CODING2", New Object() {custDS, PSelectSQL, PTableName}, Me.Update_T_CODING2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Update_T_CODING2.
        ''' </summary>
        Private Sub OnUpdate_T_CODING2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_T_CODING2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_T_CODING2Completed(Me, New Update_T_CODING2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a string, two Object arrays and ShowError, and returns an integer. Each array
        ''' element goes out as anyType with its own xsi:type, so every element must be of a type
        ''' the serializer knows. Nothing in this class checks that the two arrays have equal
        ''' length.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_CMD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_CMD(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal ShowError As String) As Integer
            Dim results() As Object = Me.Invoke("Run_Sql_CMD", New Object() {SQL_Excute, fields, params, ShowError})
            ' A nil response converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Run_Sql_CMDAsync(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal ShowError As String)
            Me.Run_Sql_CMDAsync(SQL_Excute, fields, params, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Run_Sql_CMD, with the same argument order.
        ''' </summary>
        Public Overloads Sub Run_Sql_CMDAsync(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_CMDOperationCompleted Is Nothing) Then
                Me.Run_Sql_CMDOperationCompleted = AddressOf Me.OnRun_Sql_CMDOperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_CMD", New Object() {SQL_Excute, fields, params, ShowError}, Me.Run_Sql_CMDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_CMD.
        ''' </summary>
        Private Sub OnRun_Sql_CMDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_CMDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_CMDCompleted(Me, New Run_Sql_CMDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list and return type as Run_Sql_CMD but calls its own server
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_CMD2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_CMD2(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal ShowError As String) As Integer
            Dim results() As Object = Me.Invoke("Run_Sql_CMD2", New Object() {SQL_Excute, fields, params, ShowError})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Run_Sql_CMD2Async(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal ShowError As String)
            Me.Run_Sql_CMD2Async(SQL_Excute, fields, params, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Run_Sql_CMD2.
        ''' </summary>
        Public Overloads Sub Run_Sql_CMD2Async(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_CMD2OperationCompleted Is Nothing) Then
                Me.Run_Sql_CMD2OperationCompleted = AddressOf Me.OnRun_Sql_CMD2OperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_CMD2", New Object() {SQL_Excute, fields, params, ShowError}, Me.Run_Sql_CMD2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_CMD2.
        ''' </summary>
        Private Sub OnRun_Sql_CMD2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_CMD2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_CMD2Completed(Me, New Run_Sql_CMD2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here fields is a single Object, not an array. The byte array is written as base64Binary
        ''' text, which grows the payload to four characters per three bytes, rounded up: 3,000
        ''' bytes become 4,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_BIN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_BIN(ByVal SQL_Excute As String, ByVal fields As Object, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal params() As Byte, ByVal ShowError As String) As Integer
            ' The byte array fills the third slot, matching the attributed parameter. Its encoding
            ' comes from that attribute.
            Dim results() As Object = Me.Invoke("Run_Sql_BIN", New Object() {SQL_Excute, fields, params, ShowError})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Run_Sql_BINAsync(ByVal SQL_Excute As String, ByVal fields As Object, ByVal params() As Byte, ByVal ShowError As String)
            Me.Run_Sql_BINAsync(SQL_Excute, fields, params, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload's byte array carries no base64Binary attribute. InvokeAsync still uses the
        ''' metadata of the blocking Run_Sql_BIN found by the operation name, so the encoding stays
        ''' the same.
        ''' </summary>
        Public Overloads Sub Run_Sql_BINAsync(ByVal SQL_Excute As String, ByVal fields As Object, ByVal params() As Byte, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_BINOperationCompleted Is Nothing) Then
                Me.Run_Sql_BINOperationCompleted = AddressOf Me.OnRun_Sql_BINOperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_BIN", New Object() {SQL_Excute, fields, params, ShowError}, Me.Run_Sql_BINOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_BIN.
        ''' </summary>
        Private Sub OnRun_Sql_BINOperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_BINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_BINCompleted(Me, New Run_Sql_BINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two Object arrays, a single Object, raw file bytes as base64Binary, and ShowError,
        ''' and returns an integer. The encoded body grows with the file: 1,048,576 bytes become
        ''' 1,398,104 characters (349,526 groups of four). Large files can therefore run past the
        ''' base class's Timeout, which defaults to 100 seconds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_SaveFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_SaveFile(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal fieldFile As Object, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal DataFile() As Byte, ByVal ShowError As String) As Integer
            ' DataFile sits fifth in the array to match the attributed parameter. fieldFile comes
            ' just before it.
            Dim results() As Object = Me.Invoke("Run_Sql_SaveFile", New Object() {SQL_Excute, fields, params, fieldFile, DataFile, ShowError})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Run_Sql_SaveFileAsync(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal fieldFile As Object, ByVal DataFile() As Byte, ByVal ShowError As String)
            Me.Run_Sql_SaveFileAsync(SQL_Excute, fields, params, fieldFile, DataFile, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with Run_Sql_BINAsync, the bytes are encoded by the blocking method's metadata,
        ''' located through the operation name.
        ''' </summary>
        Public Overloads Sub Run_Sql_SaveFileAsync(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal fieldFile As Object, ByVal DataFile() As Byte, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_SaveFileOperationCompleted Is Nothing) Then
                Me.Run_Sql_SaveFileOperationCompleted = AddressOf Me.OnRun_Sql_SaveFileOperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_SaveFile", New Object() {SQL_Excute, fields, params, fieldFile, DataFile, ShowError}, Me.Run_Sql_SaveFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_SaveFile.
        ''' </summary>
        Private Sub OnRun_Sql_SaveFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_SaveFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_SaveFileCompleted(Me, New Run_Sql_SaveFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list, encoding and return type as Run_Sql_SaveFile but calls its
        ''' own server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Run_Sql_SaveFile2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Run_Sql_SaveFile2(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal fieldFile As Object, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal DataFile() As Byte, ByVal ShowError As String) As Integer
            Dim results() As Object = Me.Invoke("Run_Sql_SaveFile2", New Object() {SQL_Excute, fields, params, fieldFile, DataFile, ShowError})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Run_Sql_SaveFile2Async(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal fieldFile As Object, ByVal DataFile() As Byte, ByVal ShowError As String)
            Me.Run_Sql_SaveFile2Async(SQL_Excute, fields, params, fieldFile, DataFile, ShowError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Run_Sql_SaveFile2.
        ''' </summary>
        Public Overloads Sub Run_Sql_SaveFile2Async(ByVal SQL_Excute As String, ByVal fields() As Object, ByVal params() As Object, ByVal fieldFile As Object, ByVal DataFile() As Byte, ByVal ShowError As String, ByVal userState As Object)
            If (Me.Run_Sql_SaveFile2OperationCompleted Is Nothing) Then
                Me.Run_Sql_SaveFile2OperationCompleted = AddressOf Me.OnRun_Sql_SaveFile2OperationCompleted
            End If
            Me.InvokeAsync("Run_Sql_SaveFile2", New Object() {SQL_Excute, fields, params, fieldFile, DataFile, ShowError}, Me.Run_Sql_SaveFile2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for Run_Sql_SaveFile2.
        ''' </summary>
        Private Sub OnRun_Sql_SaveFile2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Run_Sql_SaveFile2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Run_Sql_SaveFile2Completed(Me, New Run_Sql_SaveFile2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the request to the base class, which matches the pending operation by userState.
        ''' A cancelled call still completes through its event with Cancelled set to True. Reading
        ''' Result on those event args then throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty address counts as not local, so the Uri constructor is never
            ' reached with those values.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a string that is not an absolute URI, such as a bare
            ' file name. That exception reaches whoever set Url.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Handler signature for LoginTestCompleted. The sender is the proxy instance that made the
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub LoginTestCompletedEventHandler(ByVal sender As Object, ByVal e As LoginTestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoginTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The whole response array from the base class. Only its first element is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, in practice the proxy's completion method,
        ''' creates these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when the
        ''' call failed, and an InvalidOperationException when it was cancelled. Check Error and
        ''' Cancelled first to avoid a try block.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for LoginCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array kept as received. Element 0 is the string returned by the server.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws for failed or cancelled calls. Otherwise it returns the string, which may be
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_SqlCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_SqlCompletedEventHandler(ByVal sender As Object, ByVal e As Run_SqlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_SqlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the integer after the failure check. A nil response yields 0 through CType.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Get_return_SqlCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Get_return_SqlCompletedEventHandler(ByVal sender As Object, ByVal e As Get_return_SqlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_return_SqlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The CType to Object does no conversion. Callers get the same String, number or XmlNode
        ''' array the blocking call would return.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Get_DataTableCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Get_DataTableCompletedEventHandler(ByVal sender As Object, ByVal e As Get_DataTableCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_DataTableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A first element that is not a DataTable makes the cast throw InvalidCastException on
        ''' read, not when the event is raised.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Update_T_CODING2_FieldByIDCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Update_T_CODING2_FieldByIDCompletedEventHandler(ByVal sender As Object, ByVal e As Update_T_CODING2_FieldByIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Update_T_CODING2_FieldByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean result after the failure check. A nil response element reads as False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Update_T_CODING_FieldByIDCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Update_T_CODING_FieldByIDCompletedEventHandler(ByVal sender As Object, ByVal e As Update_T_CODING_FieldByIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Update_T_CODING_FieldByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same Boolean handling as the twin operation's event args.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_Store_Procedure_EndCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_Store_Procedure_EndCompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_Store_Procedure_EndCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_Store_Procedure_EndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean result. A failed call throws here instead of returning False, so False always
        ''' means the server's own answer or a nil element.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_Store_ProcedureCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_Store_ProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_Store_ProcedureCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_Store_ProcedureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean result with the same failure and nil handling as the other Boolean event args.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetDataSetCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub GetDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet created for this completion. The same instance is returned on every
        ''' read of this property.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetDataSet1Completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub GetDataSet1CompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSet1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDataSet1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' DataSet result after the failure check.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for GetDataSet2Completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub GetDataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSet2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' DataSet result after the failure check.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Update_T_CODINGCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Update_T_CODINGCompletedEventHandler(ByVal sender As Object, ByVal e As Update_T_CODINGCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Update_T_CODINGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet sent back by the server. The custDS originally passed in is a
        ''' separate object and is not updated.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Update_T_CODING1Completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Update_T_CODING1CompletedEventHandler(ByVal sender As Object, ByVal e As Update_T_CODING1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Update_T_CODING1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' DataSet result. It is independent of the DataSet the caller sent.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Update_T_CODING2Completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Update_T_CODING2CompletedEventHandler(ByVal sender As Object, ByVal e As Update_T_CODING2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Update_T_CODING2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' DataSet result. It is independent of the DataSet the caller sent.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_CMDCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_CMDCompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_CMDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_CMDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Integer result. A nil response yields 0.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_CMD2Completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_CMD2CompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_CMD2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_CMD2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Integer result with the same nil-to-0 conversion.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_BINCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_BINCompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_BINCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_BINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Integer result. Any failure while encoding or sending the byte array surfaces here as
        ''' the wrapped exception.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_SaveFileCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_SaveFileCompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_SaveFileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_SaveFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Integer result. A timeout during a large upload shows up as Error and is rethrown on
        ''' read.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Run_Sql_SaveFile2Completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub Run_Sql_SaveFile2CompletedEventHandler(ByVal sender As Object, ByVal e As Run_Sql_SaveFile2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Run_Sql_SaveFile2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Integer result. Reading it after a cancelled upload throws InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
End Namespace
