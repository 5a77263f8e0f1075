' Provides a SOAP client for a web service with Stammdaten, Kunden, Bestellungen and
' BestellDetails operations, each of which exchanges DataSets. Every operation has a blocking
' method that calls Invoke and unpacks the results array by position. Each operation also has a
' pair of Async methods that start InvokeAsync with a cached completion callback. That callback
' wraps the outcome in an operation-specific EventArgs class and raises the matching Completed
' event, typed by the delegates declared at the end. The Url and UseDefaultCredentials properties
' share one flag, so that default credentials switched on automatically for a local host are
' switched off again when the URL moves elsewhere, while a value chosen by the caller is left
' alone.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DALLELIOWebShopSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DALLELIOWebShop
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these callback fields caches the completion delegate for one operation. It stays
        ''' Nothing until the first Async call of that operation creates it, and later calls reuse
        ''' the same delegate.
        ''' </summary>
        Private Get_StammdatenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Set_StammdatenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_KundenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Set_KundenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_BestellungenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_BestellDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials, or when the constructor found a
        ''' non-local URL. False only while the credentials value was set automatically by the
        ''' constructor, which is the one case the Url setter may undo.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below rather than the base setter
            ' directly.
            Me.Url = Global.WinFrontEnd.My.MySettings.Default.WinFrontEnd_localhost_DALLELIOWebShop
            ' Example: a URL on localhost with port 8080 counts as local, so default credentials
            ' are switched on; the same host on port 80 does not count as local.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must run after the previous line, because the shadowed UseDefaultCredentials
                ' setter has just set the flag to True. Resetting it here marks the value as
                ' automatic, so a later switch to a remote URL can clear it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL the credentials keep the base value, and the flag is set
                ' True so the Url setter never changes them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also adjust credentials. Code
        ''' that holds a reference typed as the base class reaches the base property and skips this
        ''' logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, credentials were
                ' enabled automatically, and the new URL is not local. Example: moving from
                ' localhost:8080 to a remote host turns default credentials off, while moving
                ' between two local ports leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag stays False; the shadowed setter would
                    ' mark the change as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above has to happen before this assignment, because it compares the
                ' old MyBase.Url with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment by a caller, even one that repeats the current value,
        ''' records the choice as explicit and stops the Url setter from overriding it.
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
        ''' Each Completed event is raised when an Async call of its operation finishes, including
        ''' failed or cancelled calls, provided at least one handler is attached.
        ''' </summary>
        Public Event Get_StammdatenCompleted As Get_StammdatenCompletedEventHandler
        
        Public Event Set_StammdatenCompleted As Set_StammdatenCompletedEventHandler
        
        Public Event Get_KundenCompleted As Get_KundenCompletedEventHandler
        
        Public Event Set_KundenCompleted As Set_KundenCompletedEventHandler
        
        Public Event Get_BestellungenCompleted As Get_BestellungenCompletedEventHandler
        
        Public Event Get_BestellDetailsCompleted As Get_BestellDetailsCompletedEventHandler
        
        ''' <summary>
        ''' The string passed to Invoke must equal this method's name, because the base class finds
        ''' the SOAP settings from the attribute on the method with that name; renaming one without
        ''' the other breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Stammdaten", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Stammdaten() As System.Data.DataSet
            ' New Object(-1) {} is an empty array, since this operation sends no parameters; the
            ' only response value is the DataSet at index 0.
            Dim results() As Object = Me.Invoke("Get_Stammdaten", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call cannot be told apart in the Completed handler
        ''' from other calls started without state.
        ''' </summary>
        Public Overloads Sub Get_StammdatenAsync()
            Me.Get_StammdatenAsync(Nothing)
        End Sub
        
        Public Overloads Sub Get_StammdatenAsync(ByVal userState As Object)
            ' Lazily creates the callback on first use and keeps it for every later call.
            If (Me.Get_StammdatenOperationCompleted Is Nothing) Then
                Me.Get_StammdatenOperationCompleted = AddressOf Me.OnGet_StammdatenOperationCompleted
            End If
            ' Returns at once. The response arrives later through the callback, which the base
            ' class posts to the synchronization context captured when the call started.
            Me.InvokeAsync("Get_Stammdaten", New Object(-1) {}, Me.Get_StammdatenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs built by the base class. The check reads the
        ''' implicit event backing field, so no EventArgs object is created when nobody is
        ''' subscribed.
        ''' </summary>
        Private Sub OnGet_StammdatenOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_StammdatenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_StammdatenCompleted(Me, New Get_StammdatenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet with email and passwort. Because the parameter is ByRef, the response
        ''' carries the Boolean return at index 0 and the DataSet written back at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Set_Stammdaten", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Set_Stammdaten(ByRef dsStammdaten As System.Data.DataSet, ByVal email As String, ByVal passwort As String) As Boolean
            Dim results() As Object = Me.Invoke("Set_Stammdaten", New Object() {dsStammdaten, email, passwort})
            ' Overwrites the caller's variable with the DataSet the response holds at index 1.
            dsStammdaten = CType(results(1),System.Data.DataSet)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking form, the DataSet is passed ByVal, so the returned DataSet is not
        ''' written back; read it from Set_StammdatenCompletedEventArgs.dsStammdaten instead.
        ''' </summary>
        Public Overloads Sub Set_StammdatenAsync(ByVal dsStammdaten As System.Data.DataSet, ByVal email As String, ByVal passwort As String)
            Me.Set_StammdatenAsync(dsStammdaten, email, passwort, Nothing)
        End Sub
        
        Public Overloads Sub Set_StammdatenAsync(ByVal dsStammdaten As System.Data.DataSet, ByVal email As String, ByVal passwort As String, ByVal userState As Object)
            If (Me.Set_StammdatenOperationCompleted Is Nothing) Then
                Me.Set_StammdatenOperationCompleted = AddressOf Me.OnSet_StammdatenOperationCompleted
            End If
            Me.InvokeAsync("Set_Stammdaten", New Object() {dsStammdaten, email, passwort}, Me.Set_StammdatenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the Get_Stammdaten handler, but builds an EventArgs that
        ''' exposes both the Boolean and the DataSet.
        ''' </summary>
        Private Sub OnSet_StammdatenOperationCompleted(ByVal arg As Object)
            If (Not (Me.Set_StammdatenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Set_StammdatenCompleted(Me, New Set_StammdatenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as Get_Stammdaten: no parameters, and a single DataSet at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Kunden", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Kunden() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Get_Kunden", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_KundenAsync()
            Me.Get_KundenAsync(Nothing)
        End Sub
        
        Public Overloads Sub Get_KundenAsync(ByVal userState As Object)
            If (Me.Get_KundenOperationCompleted Is Nothing) Then
                Me.Get_KundenOperationCompleted = AddressOf Me.OnGet_KundenOperationCompleted
            End If
            Me.InvokeAsync("Get_Kunden", New Object(-1) {}, Me.Get_KundenOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_KundenOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_KundenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_KundenCompleted(Me, New Get_KundenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same response layout as Set_Stammdaten: results(0) is the Boolean, and
        ''' results(1) is the DataSet passed back into dsStammdaten.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Set_Kunden", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Set_Kunden(ByRef dsStammdaten As System.Data.DataSet, ByVal email As String, ByVal passwort As String) As Boolean
            Dim results() As Object = Me.Invoke("Set_Kunden", New Object() {dsStammdaten, email, passwort})
            dsStammdaten = CType(results(1),System.Data.DataSet)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The updated DataSet comes back only through Set_KundenCompletedEventArgs.dsStammdaten.
        ''' </summary>
        Public Overloads Sub Set_KundenAsync(ByVal dsStammdaten As System.Data.DataSet, ByVal email As String, ByVal passwort As String)
            Me.Set_KundenAsync(dsStammdaten, email, passwort, Nothing)
        End Sub
        
        Public Overloads Sub Set_KundenAsync(ByVal dsStammdaten As System.Data.DataSet, ByVal email As String, ByVal passwort As String, ByVal userState As Object)
            If (Me.Set_KundenOperationCompleted Is Nothing) Then
                Me.Set_KundenOperationCompleted = AddressOf Me.OnSet_KundenOperationCompleted
            End If
            Me.InvokeAsync("Set_Kunden", New Object() {dsStammdaten, email, passwort}, Me.Set_KundenOperationCompleted, userState)
        End Sub
        
        Private Sub OnSet_KundenOperationCompleted(ByVal arg As Object)
            If (Not (Me.Set_KundenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Set_KundenCompleted(Me, New Set_KundenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters and returns the DataSet found at index 0 of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Bestellungen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Bestellungen() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Get_Bestellungen", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_BestellungenAsync()
            Me.Get_BestellungenAsync(Nothing)
        End Sub
        
        Public Overloads Sub Get_BestellungenAsync(ByVal userState As Object)
            If (Me.Get_BestellungenOperationCompleted Is Nothing) Then
                Me.Get_BestellungenOperationCompleted = AddressOf Me.OnGet_BestellungenOperationCompleted
            End If
            Me.InvokeAsync("Get_Bestellungen", New Object(-1) {}, Me.Get_BestellungenOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_BestellungenOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_BestellungenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_BestellungenCompleted(Me, New Get_BestellungenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single Integer is boxed into the parameter array; its position must match the
        ''' parameter order of this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_BestellDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_BestellDetails(ByVal BestellId As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Get_BestellDetails", New Object() {BestellId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_BestellDetailsAsync(ByVal BestellId As Integer)
            Me.Get_BestellDetailsAsync(BestellId, Nothing)
        End Sub
        
        ''' <summary>
        ''' BestellId is captured in the parameter array when the call starts, so changing the
        ''' caller's variable afterwards does not affect the request.
        ''' </summary>
        Public Overloads Sub Get_BestellDetailsAsync(ByVal BestellId As Integer, ByVal userState As Object)
            If (Me.Get_BestellDetailsOperationCompleted Is Nothing) Then
                Me.Get_BestellDetailsOperationCompleted = AddressOf Me.OnGet_BestellDetailsOperationCompleted
            End If
            Me.InvokeAsync("Get_BestellDetails", New Object() {BestellId}, Me.Get_BestellDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_BestellDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_BestellDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_BestellDetailsCompleted(Me, New Get_BestellDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the token to the base class, which cancels the pending call started with the same
        ''' userState. That call's Completed event then reports Cancelled, and reading its Result
        ''' throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose port is 1024 or higher and whose host equals
        ''' localhost, ignoring case.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A Nothing URL is treated as non-local, so the constructor and the Url setter do
                ' not try to parse it.
                Return false
            End If
            ' Throws UriFormatException for a relative or malformed URL, so the constructor and
            ' the Url setter fail on such values.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_StammdatenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results from the base class in response order. It is only read after
        ''' RaiseExceptionIfNecessary, so a failed call never reaches the indexing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws InvalidOperationException when the call was cancelled, and
                ' TargetInvocationException wrapping Error when it failed. Handlers should check
                ' Cancelled and Error before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Set_StammdatenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the two response values in order: index 0 for the Boolean and index 1 for the
        ''' DataSet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' The same guard as in every property here, so a failed or cancelled call throws
                ' instead of returning a default False.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors the ByRef parameter of the blocking Set_Stammdaten and returns the DataSet from
        ''' index 1.
        ''' </summary>
        Public ReadOnly Property dsStammdaten() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_KundenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a single response value, the DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation before it casts index 0 to a DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Set_KundenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Has the same two-value layout as Set_StammdatenCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataSet that the blocking Set_Kunden would have written back through its
        ''' ByRef argument.
        ''' </summary>
        Public ReadOnly Property dsStammdaten() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_BestellungenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a single response value, the DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation before it casts index 0.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_BestellDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results of Get_BestellDetails in response order.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after an error rethrows it wrapped, so handlers that only log Error
        ''' should not touch this property.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Get_StammdatenCompleted; sender is the client instance that started
    ''' the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub Get_StammdatenCompletedEventHandler(ByVal sender As Object, ByVal e As Get_StammdatenCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Set_StammdatenCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub Set_StammdatenCompletedEventHandler(ByVal sender As Object, ByVal e As Set_StammdatenCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Get_KundenCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub Get_KundenCompletedEventHandler(ByVal sender As Object, ByVal e As Get_KundenCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Set_KundenCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub Set_KundenCompletedEventHandler(ByVal sender As Object, ByVal e As Set_KundenCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Get_BestellungenCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub Get_BestellungenCompletedEventHandler(ByVal sender As Object, ByVal e As Get_BestellungenCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Get_BestellDetailsCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub Get_BestellDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As Get_BestellDetailsCompletedEventArgs)
    
End Namespace
