Option Strict On
Option Explicit On


Namespace wsWayBills
    
    ''' <summary>
    ''' WCF client for the WayBillsSoap contract. Every operation appears up to four times: a hidden
    ''' request/response method that forwards to the channel, a plain-argument wrapper that builds
    ''' the request, and Async twins of both. The channel is owned by ClientBase. After a
    ''' communication failure the client is Faulted and must be aborted and replaced, not reused.
    ''' DebuggerStepThrough makes the debugger step over these members, so break in the caller
    ''' instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WayBillsSoapClient
        Inherits System.ServiceModel.ClientBase(Of LANTADEX.API.wsWayBills.WayBillsSoap)
        Implements LANTADEX.API.wsWayBills.WayBillsSoap
        
        ''' <summary>
        ''' Uses the single client endpoint configured for WayBillsSoap in the application
        ''' configuration. ClientBase throws at construction if there is no such endpoint, or if
        ''' more than one matches without a name.
        ''' </summary>
        Public Sub New()
            ' No message is sent to the service while the client is being constructed. A wrong
            ' address or an unreachable host is therefore not detected here; it first appears as
            ' an exception from whichever operation is called first. The contract type in the
            ' Inherits clause is what ties the configuration lookup to WayBillsSoap.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of an endpoint element in configuration. A
        ''' missing name fails here, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Use this overload when configuration holds several endpoints for the contract,
            ' because the parameterless constructor cannot choose among them. The name selects one
            ' endpoint element, and the binding, address and behaviours all come from that
            ' element.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces only the configured address. Binding, quotas and behaviours
        ''' still come from the named endpoint element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' remoteAddress is a URI in text form, and ClientBase turns it into an
            ' EndpointAddress. The same configuration can therefore point at different hosts by
            ' changing only this string. A string that cannot be parsed as a URI fails while the
            ' address is built, before any operation is called.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint by name, as the String overload does, but the address arrives as an
        ''' EndpointAddress. An EndpointAddress can also carry an identity and address headers,
        ''' which a plain URI string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all. The passed binding alone decides timeouts and
        ''' message-size limits, and the default receive limit of the standard bindings may be too
        ''' small for get_print_pdf or large waybill lists.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing in this class adds behaviours or credentials to the endpoint. Any such setup
            ' has to go through the inherited Endpoint or ClientCredentials members before the
            ' first operation call, because the underlying factory opens at that point and its
            ' settings can no longer be changed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request/response form, hidden from default completion lists by EditorBrowsable Advanced.
        ''' The caller builds the request and its Body; nothing here fills in or checks any field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function what_is_my_ip(ByVal request As LANTADEX.API.wsWayBills.what_is_my_ipRequest) As LANTADEX.API.wsWayBills.what_is_my_ipResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.what_is_my_ip
            ' Every request/response method here is this same single statement: the caller's
            ' request object goes to the channel and the channel's response object comes back. The
            ' plain-argument wrapper reaches this method through the interface, so anything added
            ' here, such as logging or message headers, also applies to calls made through the
            ' wrapper. The calling thread waits until the reply arrives or the binding's send
            ' timeout expires.
            Return MyBase.Channel.what_is_my_ip(request)
        End Function
        
        ''' <summary>
        ''' Takes no credentials, unlike most operations, and returns the service's String reply
        ''' unchanged.
        ''' </summary>
        Public Function what_is_my_ip() As String
            ' The request's Body is set before anything reads or writes it, so the service always
            ' receives a body element, even for this operation without arguments.
            Dim inValue As LANTADEX.API.wsWayBills.what_is_my_ipRequest = New LANTADEX.API.wsWayBills.what_is_my_ipRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.what_is_my_ipRequestBody()
            ' Every plain-argument wrapper calls through the WayBillsSoap interface rather than by
            ' name on Me. That keeps the request/response method and this wrapper on a single
            ' channel path. It also matters where the implementing method is renamed: there, no
            ' same-named overload on the class takes the request object.
            Dim retVal As LANTADEX.API.wsWayBills.what_is_my_ipResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).what_is_my_ip(inValue)
            ' Only the result field of the response Body is returned. A SOAP fault is raised as an
            ' exception by the call above, so this line is not reached in that case.
            Return retVal.Body.what_is_my_ipResult
        End Function
        
        ''' <summary>
        ''' The task returned here is the channel's own task. The method is not declared Async and
        ''' contains no Await. An exception thrown while the channel starts the call therefore
        ''' leaves this method at once. A failure during the exchange is stored in the task and is
        ''' seen only when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function what_is_my_ipAsync(ByVal request As LANTADEX.API.wsWayBills.what_is_my_ipRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.what_is_my_ipResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.what_is_my_ipAsync
            Return MyBase.Channel.what_is_my_ipAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the channel's task without awaiting it. Nothing here observes the task, so the
        ''' caller must await it or inspect it; otherwise failures go unseen.
        ''' </summary>
        Public Function what_is_my_ipAsync() As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.what_is_my_ipResponse)
            ' A new request and a new Body are created on every call, so overlapping calls on the
            ' same client never share a request object.
            Dim inValue As LANTADEX.API.wsWayBills.what_is_my_ipRequest = New LANTADEX.API.wsWayBills.what_is_my_ipRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.what_is_my_ipRequestBody()
            ' The request is fully built before the task is created, so later changes by the
            ' caller do not reach this request.
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).what_is_my_ipAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The interface member get_server_time is implemented under this longer name because
        ''' get_server_time on the class is the String-returning wrapper below. Code that holds a
        ''' get_server_timeRequest must call through the WayBillsSoap interface or use this name.
        ''' Calling get_server_time on the class never reaches the request form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_server_time(ByVal request As LANTADEX.API.wsWayBills.get_server_timeRequest) As LANTADEX.API.wsWayBills.get_server_timeResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_server_time
            ' Two paths lead here. One is the String-returning get_server_time wrapper, through
            ' its interface cast. The other is code that holds the client as a WayBillsSoap and
            ' passes a request. Both paths end at this single channel call, so a change made here
            ' affects both.
            Return MyBase.Channel.get_server_time(request)
        End Function
        
        ''' <summary>
        ''' Takes no credentials. The time comes back as a String, and this wrapper does not parse
        ''' it, so any conversion to Date and its format are the caller's concern.
        ''' </summary>
        Public Function get_server_time() As String
            Dim inValue As LANTADEX.API.wsWayBills.get_server_timeRequest = New LANTADEX.API.wsWayBills.get_server_timeRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_server_timeRequestBody()
            ' Without the cast to WayBillsSoap this line would not compile. Me has only the
            ' parameterless get_server_time. The overload that takes a request is implemented
            ' under the name wsWayBills_WayBillsSoap_get_server_time, so the interface is the only
            ' path to it.
            Dim retVal As LANTADEX.API.wsWayBills.get_server_timeResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_server_time(inValue)
            ' Body is read without a check for Nothing. If the deserialised response carried no
            ' Body, this statement throws NullReferenceException and returns nothing.
            Return retVal.Body.get_server_timeResult
        End Function
        
        ''' <summary>
        ''' As with the synchronous form, passing a get_server_timeRequest to get_server_timeAsync
        ''' on a variable typed as this class does not compile, because the class's own
        ''' get_server_timeAsync takes no arguments. The request form is reachable only under this
        ''' longer name or through the WayBillsSoap interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_server_timeAsync(ByVal request As LANTADEX.API.wsWayBills.get_server_timeRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_server_timeResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_server_timeAsync
            Return MyBase.Channel.get_server_timeAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form returns the whole response. The String is found at
        ''' Body.get_server_timeResult.
        ''' </summary>
        Public Function get_server_timeAsync() As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_server_timeResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_server_timeRequest = New LANTADEX.API.wsWayBills.get_server_timeRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_server_timeRequestBody()
            ' No continuation is attached to the task, so this wrapper never reads the response
            ' Body. A Body of Nothing matters only to the caller that awaits the task and then
            ' reads get_server_timeResult from it.
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_server_timeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request form keeps the operation's own name, so it and the six-String wrapper below
        ''' are overloads of create_service_user. A call with one create_service_userRequest
        ''' argument binds here. A call with six String arguments binds to the wrapper, which then
        ''' comes back to this method through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function create_service_user(ByVal request As LANTADEX.API.wsWayBills.create_service_userRequest) As LANTADEX.API.wsWayBills.create_service_userResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.create_service_user
            Return MyBase.Channel.create_service_user(request)
        End Function
        
        ''' <summary>
        ''' All six arguments are Strings and are copied verbatim, with user_name and user_password
        ''' sent beside su and sp as separate fields. No argument is trimmed or validated here, so
        ''' empty strings and Nothing reach the body as given.
        ''' </summary>
        Public Function create_service_user(ByVal user_name As String, ByVal user_password As String, ByVal ip As String, ByVal name As String, ByVal su As String, ByVal sp As String) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.create_service_userRequest = New LANTADEX.API.wsWayBills.create_service_userRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.create_service_userRequestBody()
            ' user_name and user_password fill their own Body fields, and su and sp fill theirs.
            ' The wrapper never derives one pair from the other, so a caller that means to use the
            ' same account for both pairs must pass it twice.
            inValue.Body.user_name = user_name
            inValue.Body.user_password = user_password
            inValue.Body.ip = ip
            inValue.Body.name = name
            ' Six Strings in a row mean that only the parameter order ties each value to its
            ' field. Naming the arguments at the call site, as in su:=value, keeps that mapping
            ' correct when the call is edited later.
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' If the exchange fails, the exception leaves the method here, before any result is
            ' read. A returned False therefore means a reply did arrive and carried False; a
            ' transport or SOAP failure never turns into False.
            Dim retVal As LANTADEX.API.wsWayBills.create_service_userResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).create_service_user(inValue)
            ' The Boolean result is the only outcome reported; there are no out values. Any reason
            ' for a False result is not available from this call.
            Return retVal.Body.create_service_userResult
        End Function
        
        ''' <summary>
        ''' The request form keeps the plain operation name, so client.create_service_userAsync(req)
        ''' binds here by argument count: it has one argument of the request type, where the wrapper
        ''' has six Strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function create_service_userAsync(ByVal request As LANTADEX.API.wsWayBills.create_service_userRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.create_service_userResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.create_service_userAsync
            Return MyBase.Channel.create_service_userAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form copies the same six Strings. The Boolean is found at
        ''' Body.create_service_userResult of the awaited response.
        ''' </summary>
        Public Function create_service_userAsync(ByVal user_name As String, ByVal user_password As String, ByVal ip As String, ByVal name As String, ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.create_service_userResponse)
            Dim inValue As LANTADEX.API.wsWayBills.create_service_userRequest = New LANTADEX.API.wsWayBills.create_service_userRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.create_service_userRequestBody()
            inValue.Body.user_name = user_name
            inValue.Body.user_password = user_password
            inValue.Body.ip = ip
            inValue.Body.name = name
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' The six Body assignments above must stay identical to those in the synchronous
            ' create_service_user. The two wrappers build their requests independently, so a field
            ' set in one and not the other would make the synchronous and Async calls send
            ' different messages.
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).create_service_userAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Only the method called decides which service operation runs. update_service_user and
        ''' create_service_user fill the same six Body fields from the same six parameters. Like
        ''' create_service_user, this request form keeps its name and overloads the six-String
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function update_service_user(ByVal request As LANTADEX.API.wsWayBills.update_service_userRequest) As LANTADEX.API.wsWayBills.update_service_userResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.update_service_user
            Return MyBase.Channel.update_service_user(request)
        End Function
        
        ''' <summary>
        ''' Same six String parameters, in the same order, as create_service_user. A call can be
        ''' switched between the two without changing arguments, and a swapped name or ip still
        ''' compiles.
        ''' </summary>
        Public Function update_service_user(ByVal user_name As String, ByVal user_password As String, ByVal ip As String, ByVal name As String, ByVal su As String, ByVal sp As String) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.update_service_userRequest = New LANTADEX.API.wsWayBills.update_service_userRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.update_service_userRequestBody()
            inValue.Body.user_name = user_name
            inValue.Body.user_password = user_password
            inValue.Body.ip = ip
            inValue.Body.name = name
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.update_service_userResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).update_service_user(inValue)
            ' The Boolean is returned without inspection. A failed update reaches the caller as an
            ' exception thrown before this Return; a False reaches the caller as this value.
            Return retVal.Body.update_service_userResult
        End Function
        
        ''' <summary>
        ''' The Async request form for update_service_user returns the channel's task unchanged.
        ''' Awaiting it yields the whole update_service_userResponse, whose Body holds
        ''' update_service_userResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function update_service_userAsync(ByVal request As LANTADEX.API.wsWayBills.update_service_userRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.update_service_userResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.update_service_userAsync
            Return MyBase.Channel.update_service_userAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of the six-String update_service_user takes the same parameters in the
        ''' same order and copies them into the same Body fields. It returns the task instead of the
        ''' Boolean, so the caller reads Body.update_service_userResult after awaiting.
        ''' </summary>
        Public Function update_service_userAsync(ByVal user_name As String, ByVal user_password As String, ByVal ip As String, ByVal name As String, ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.update_service_userResponse)
            Dim inValue As LANTADEX.API.wsWayBills.update_service_userRequest = New LANTADEX.API.wsWayBills.update_service_userRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.update_service_userRequestBody()
            inValue.Body.user_name = user_name
            inValue.Body.user_password = user_password
            inValue.Body.ip = ip
            inValue.Body.name = name
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).update_service_userAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface member under a longer name. The class's own get_service_users
        ''' takes two Strings, so get_service_users(request) on a variable of this class type does
        ''' not compile. Code that holds only a request must use this name or call through
        ''' WayBillsSoap.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_service_users(ByVal request As LANTADEX.API.wsWayBills.get_service_usersRequest) As LANTADEX.API.wsWayBills.get_service_usersResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_service_users
            Return MyBase.Channel.get_service_users(request)
        End Function
        
        ''' <summary>
        ''' Takes user_name and user_password only, with no su or sp, unlike the waybill operations.
        ''' </summary>
        Public Function get_service_users(ByVal user_name As String, ByVal user_password As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_service_usersRequest = New LANTADEX.API.wsWayBills.get_service_usersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_service_usersRequestBody()
            ' Only user_name and user_password are set on the Body. The wrapper offers no filter,
            ' so the service alone chooses what the returned XElement contains.
            inValue.Body.user_name = user_name
            inValue.Body.user_password = user_password
            Dim retVal As LANTADEX.API.wsWayBills.get_service_usersResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_service_users(inValue)
            ' The XElement is returned as received, without schema checks. An unexpected shape
            ' only shows up when the caller reads it.
            Return retVal.Body.get_service_usersResult
        End Function
        
        ''' <summary>
        ''' Renamed like the synchronous form. The class's get_service_usersAsync takes two Strings,
        ''' so a request object reaches the channel only through this name or through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_service_usersAsync(ByVal request As LANTADEX.API.wsWayBills.get_service_usersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_service_usersResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_service_usersAsync
            Return MyBase.Channel.get_service_usersAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same two credentials. The XElement is found at
        ''' Body.get_service_usersResult.
        ''' </summary>
        Public Function get_service_usersAsync(ByVal user_name As String, ByVal user_password As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_service_usersResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_service_usersRequest = New LANTADEX.API.wsWayBills.get_service_usersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_service_usersRequestBody()
            inValue.Body.user_name = user_name
            inValue.Body.user_password = user_password
            ' The two arguments here are user_name and user_password, not su and sp. All four are
            ' Strings, so a call copied from a waybill operation with su and sp passed by position
            ' still compiles, and the values are then sent in the user fields.
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_service_usersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form that keeps the operation name. Its response Body carries
        ''' chek_service_userResult together with un_id and s_user_id, and the four-parameter
        ''' wrapper below copies those two ids into ByRef arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function chek_service_user(ByVal request As LANTADEX.API.wsWayBills.chek_service_userRequest) As LANTADEX.API.wsWayBills.chek_service_userResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.chek_service_user
            Return MyBase.Channel.chek_service_user(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean and also reports two Integer ids through ByRef parameters.
        ''' OutAttribute marks them as out for callers in other .NET languages. In VB they are
        ''' ordinary ByRef, so any value passed in is ignored and overwritten on success.
        ''' </summary>
        Public Function chek_service_user(ByVal su As String, ByVal sp As String, <System.Runtime.InteropServices.OutAttribute()> ByRef un_id As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef s_user_id As Integer) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.chek_service_userRequest = New LANTADEX.API.wsWayBills.chek_service_userRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.chek_service_userRequestBody()
            ' su and sp are the only inputs. The two ids are not sent; they only come back from
            ' the service in the response Body.
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.chek_service_userResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).chek_service_user(inValue)
            ' These out values are written only after the call returns. If the call throws, the
            ' caller's variables keep whatever they held before. They are also set whether the
            ' Boolean result is True or False, so test the result before using them.
            un_id = retVal.Body.un_id
            ' A property can be passed for un_id or s_user_id: VB copies the value back into the
            ' property after the method returns. That write-back happens only when the call
            ' completes without throwing.
            s_user_id = retVal.Body.s_user_id
            Return retVal.Body.chek_service_userResult
        End Function
        
        ''' <summary>
        ''' The Async request form keeps the operation name, so it overloads
        ''' chek_service_userAsync(su, sp). One request argument binds here; two Strings bind to the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function chek_service_userAsync(ByVal request As LANTADEX.API.wsWayBills.chek_service_userRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.chek_service_userResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.chek_service_userAsync
            Return MyBase.Channel.chek_service_userAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form has no out parameters. un_id and s_user_id have to be read from the Body
        ''' of the awaited chek_service_userResponse.
        ''' </summary>
        Public Function chek_service_userAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.chek_service_userResponse)
            Dim inValue As LANTADEX.API.wsWayBills.chek_service_userRequest = New LANTADEX.API.wsWayBills.chek_service_userRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.chek_service_userRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).chek_service_userAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface member under a longer name. The class's get_akciz_codes takes
        ''' three Strings, so a get_akciz_codesRequest reaches the channel only through this name or
        ''' through the WayBillsSoap interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_akciz_codes(ByVal request As LANTADEX.API.wsWayBills.get_akciz_codesRequest) As LANTADEX.API.wsWayBills.get_akciz_codesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_akciz_codes
            Return MyBase.Channel.get_akciz_codes(request)
        End Function
        
        ''' <summary>
        ''' s_text is sent verbatim as the lookup text. Nothing here trims it or rejects an empty
        ''' value.
        ''' </summary>
        Public Function get_akciz_codes(ByVal su As String, ByVal sp As String, ByVal s_text As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_akciz_codesRequest = New LANTADEX.API.wsWayBills.get_akciz_codesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_akciz_codesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' s_text is the last of three Strings. Swapping it with su or sp by position still
            ' compiles, and the lookup text then travels in a credential field while the
            ' credential travels as the lookup text.
            inValue.Body.s_text = s_text
            Dim retVal As LANTADEX.API.wsWayBills.get_akciz_codesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_akciz_codes(inValue)
            Return retVal.Body.get_akciz_codesResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_akciz_codes. The task yields the whole response,
        ''' with the XElement at Body.get_akciz_codesResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_akciz_codesAsync(ByVal request As LANTADEX.API.wsWayBills.get_akciz_codesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_akciz_codesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_akciz_codesAsync
            Return MyBase.Channel.get_akciz_codesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_akciz_codes copies the same three Strings into the same fields and
        ''' returns the task without waiting for it.
        ''' </summary>
        Public Function get_akciz_codesAsync(ByVal su As String, ByVal sp As String, ByVal s_text As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_akciz_codesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_akciz_codesRequest = New LANTADEX.API.wsWayBills.get_akciz_codesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_akciz_codesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.s_text = s_text
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_akciz_codesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request form for the waybill-type list carries the longer name, as get_server_time
        ''' does. The class's get_waybill_types takes su and sp, so calling get_waybill_types with a
        ''' request on the class does not compile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_types(ByVal request As LANTADEX.API.wsWayBills.get_waybill_typesRequest) As LANTADEX.API.wsWayBills.get_waybill_typesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_types
            Return MyBase.Channel.get_waybill_types(request)
        End Function
        
        ''' <summary>
        ''' Reference-list lookup taking only su and sp. The list is returned as one XElement, and
        ''' its layout is defined by the service, not by this client.
        ''' </summary>
        Public Function get_waybill_types(ByVal su As String, ByVal sp As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_typesRequest = New LANTADEX.API.wsWayBills.get_waybill_typesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_typesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_waybill_typesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_types(inValue)
            ' Every call repeats the round trip for this list. Callers that need it often should
            ' keep the returned element themselves.
            Return retVal.Body.get_waybill_typesResult
        End Function
        
        ''' <summary>
        ''' The Async request form for the type list. The task's result is the whole
        ''' get_waybill_typesResponse, not the XElement alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_typesAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_typesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_typesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_typesAsync
            Return MyBase.Channel.get_waybill_typesAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field request as get_waybill_types but returns the task. The
        ''' XElement is read as Body.get_waybill_typesResult after awaiting.
        ''' </summary>
        Public Function get_waybill_typesAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_typesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_typesRequest = New LANTADEX.API.wsWayBills.get_waybill_typesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_typesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_typesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the unit list. It is reachable by this name or through
        ''' WayBillsSoap, but not by calling get_waybill_units with a request on a variable of the
        ''' class type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_units(ByVal request As LANTADEX.API.wsWayBills.get_waybill_unitsRequest) As LANTADEX.API.wsWayBills.get_waybill_unitsResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_units
            Return MyBase.Channel.get_waybill_units(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as get_waybill_types: su and sp in, an XElement list out, no local caching.
        ''' Every call goes to the service.
        ''' </summary>
        Public Function get_waybill_units(ByVal su As String, ByVal sp As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_unitsRequest = New LANTADEX.API.wsWayBills.get_waybill_unitsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_unitsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_waybill_unitsResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_units(inValue)
            Return retVal.Body.get_waybill_unitsResult
        End Function
        
        ''' <summary>
        ''' The task is passed through without Await. An exception thrown while the channel starts
        ''' the call therefore leaves this method directly instead of waiting in the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_unitsAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_unitsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_unitsResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_unitsAsync
            Return MyBase.Channel.get_waybill_unitsAsync(request)
        End Function
        
        ''' <summary>
        ''' The two-String Async twin of get_waybill_units. The unit XElement is at
        ''' Body.get_waybill_unitsResult of the awaited response.
        ''' </summary>
        Public Function get_waybill_unitsAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_unitsResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_unitsRequest = New LANTADEX.API.wsWayBills.get_waybill_unitsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_unitsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_unitsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Renamed request form for transport types. Holding the client as WayBillsSoap lets one
        ''' call shape, such as get_trans_types(request), work for every operation, whichever
        ''' members were renamed on the class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_trans_types(ByVal request As LANTADEX.API.wsWayBills.get_trans_typesRequest) As LANTADEX.API.wsWayBills.get_trans_typesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_trans_types
            Return MyBase.Channel.get_trans_types(request)
        End Function
        
        ''' <summary>
        ''' Reference-list lookup with no filter argument. Each call returns the full XElement the
        ''' service sends.
        ''' </summary>
        Public Function get_trans_types(ByVal su As String, ByVal sp As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_trans_typesRequest = New LANTADEX.API.wsWayBills.get_trans_typesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_trans_typesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_trans_typesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_trans_types(inValue)
            ' The result is returned straight from the response Body. An empty list and an element
            ' the caller cannot parse both pass through here untouched.
            Return retVal.Body.get_trans_typesResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for transport types. It returns the channel's task as it
        ''' is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_trans_typesAsync(ByVal request As LANTADEX.API.wsWayBills.get_trans_typesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_trans_typesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_trans_typesAsync
            Return MyBase.Channel.get_trans_typesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_trans_types. It sets only su and sp, and leaves the XElement at
        ''' Body.get_trans_typesResult of the awaited response.
        ''' </summary>
        Public Function get_trans_typesAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_trans_typesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_trans_typesRequest = New LANTADEX.API.wsWayBills.get_trans_typesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_trans_typesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_trans_typesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for wood types, following the same shape as the other reference
        ''' lists. The class's get_wood_types takes two Strings, so a request object has to come in
        ''' through this name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_wood_types(ByVal request As LANTADEX.API.wsWayBills.get_wood_typesRequest) As LANTADEX.API.wsWayBills.get_wood_typesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_wood_types
            Return MyBase.Channel.get_wood_types(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other reference lists. The result is not cached, so repeated calls
        ''' repeat the round trip.
        ''' </summary>
        Public Function get_wood_types(ByVal su As String, ByVal sp As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_wood_typesRequest = New LANTADEX.API.wsWayBills.get_wood_typesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_wood_typesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_wood_typesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_wood_types(inValue)
            Return retVal.Body.get_wood_typesResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for wood types. Awaiting it yields the whole
        ''' get_wood_typesResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_wood_typesAsync(ByVal request As LANTADEX.API.wsWayBills.get_wood_typesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_wood_typesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_wood_typesAsync
            Return MyBase.Channel.get_wood_typesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_wood_types. It builds the same two-field request and reads nothing
        ''' from the response.
        ''' </summary>
        Public Function get_wood_typesAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_wood_typesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_wood_typesRequest = New LANTADEX.API.wsWayBills.get_wood_typesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_wood_typesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_wood_typesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' save_waybill keeps its name for the request form, so it overloads the three-parameter
        ''' wrapper. One save_waybillRequest argument binds here; su, sp and an XElement bind to the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_waybill(ByVal request As LANTADEX.API.wsWayBills.save_waybillRequest) As LANTADEX.API.wsWayBills.save_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_waybill
            Return MyBase.Channel.save_waybill(request)
        End Function
        
        ''' <summary>
        ''' The waybill is sent as an XElement. The result is also an XElement, not a number, so any
        ''' id or error the service reports has to be read out of it by the caller.
        ''' </summary>
        Public Function save_waybill(ByVal su As String, ByVal sp As String, ByVal waybill As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.save_waybillRequest = New LANTADEX.API.wsWayBills.save_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' The wrapper neither validates the XElement against a schema nor wraps it in another
            ' element. Its root and content must already be what the service expects.
            inValue.Body.waybill = waybill
            Dim retVal As LANTADEX.API.wsWayBills.save_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_waybill(inValue)
            Return retVal.Body.save_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form overloads save_waybillAsync(su, sp, waybill) by argument count.
        ''' It returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.save_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_waybillAsync
            Return MyBase.Channel.save_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form returns the whole response. The XElement result is found at
        ''' Body.save_waybillResult.
        ''' </summary>
        Public Function save_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill As System.Xml.Linq.XElement) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.save_waybillRequest = New LANTADEX.API.wsWayBills.save_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' Mirrors save_waybill field by field. A waybill of Nothing is not stopped here, and
            ' whatever the service does with it appears only in the awaited response or as a
            ' fault.
            inValue.Body.waybill = waybill
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for fetching one waybill. get_waybill on the class takes su, sp
        ''' and an Integer id, so it cannot accept a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill(ByVal request As LANTADEX.API.wsWayBills.get_waybillRequest) As LANTADEX.API.wsWayBills.get_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill
            Return MyBase.Channel.get_waybill(request)
        End Function
        
        ''' <summary>
        ''' Looks a waybill up by its Integer id. waybill_id is sent as given; zero or a negative
        ''' value is not rejected here.
        ''' </summary>
        Public Function get_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybillRequest = New LANTADEX.API.wsWayBills.get_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' waybill_id is an Integer, so ids outside the 32-bit signed range cannot be
            ' expressed. A caller holding a Long must convert it, and CInt throws
            ' OverflowException for any value above 2147483647.
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.get_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill(inValue)
            Return retVal.Body.get_waybillResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_waybill. It passes the channel's task through
        ''' without waiting for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybillAsync
            Return MyBase.Channel.get_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form returns the whole response. The XElement is found at
        ''' Body.get_waybillResult.
        ''' </summary>
        Public Function get_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybillRequest = New LANTADEX.API.wsWayBills.get_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the lookup by number. The class's get_waybill_by_number
        ''' takes three Strings, so a request object has to use this name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_by_number(ByVal request As LANTADEX.API.wsWayBills.get_waybill_by_numberRequest) As LANTADEX.API.wsWayBills.get_waybill_by_numberResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_by_number
            Return MyBase.Channel.get_waybill_by_number(request)
        End Function
        
        ''' <summary>
        ''' Looks a waybill up by waybill_number, a String, rather than by the Integer id used by
        ''' get_waybill. These are two different keys and are not interchangeable.
        ''' </summary>
        Public Function get_waybill_by_number(ByVal su As String, ByVal sp As String, ByVal waybill_number As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_by_numberRequest = New LANTADEX.API.wsWayBills.get_waybill_by_numberRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_by_numberRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' waybill_number travels as text, so leading zeros or spaces in it reach the service
            ' exactly as typed. The Integer id of get_waybill cannot carry them.
            inValue.Body.waybill_number = waybill_number
            Dim retVal As LANTADEX.API.wsWayBills.get_waybill_by_numberResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_by_number(inValue)
            Return retVal.Body.get_waybill_by_numberResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the lookup by number. It returns the channel's task
        ''' as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_by_numberAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_by_numberRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_by_numberResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_by_numberAsync
            Return MyBase.Channel.get_waybill_by_numberAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_waybill_by_number. It takes the same three Strings in the same
        ''' order and leaves the XElement at Body.get_waybill_by_numberResult.
        ''' </summary>
        Public Function get_waybill_by_numberAsync(ByVal su As String, ByVal sp As String, ByVal waybill_number As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_by_numberResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_by_numberRequest = New LANTADEX.API.wsWayBills.get_waybill_by_numberRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_by_numberRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_number = waybill_number
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_by_numberAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the main waybill query. Building a get_waybillsRequest by
        ''' hand and calling this method avoids the long positional list, because each Body field is
        ''' then set by its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybills(ByVal request As LANTADEX.API.wsWayBills.get_waybillsRequest) As LANTADEX.API.wsWayBills.get_waybillsResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybills
            Return MyBase.Channel.get_waybills(request)
        End Function
        
        ''' <summary>
        ''' Nineteen positional arguments, many of them String or Nullable(Of Date) in a row. A
        ''' swapped pair compiles and silently filters on the wrong field. Passing them by name
        ''' protects callers against this. No argument is checked or defaulted here; each is copied
        ''' into the body as given.
        ''' </summary>
        Public Function get_waybills(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybillsRequest = New LANTADEX.API.wsWayBills.get_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            ' The date filters are Nullable. A Nothing here reaches the body unchanged, so an
            ' open-ended range is expressed by leaving one bound as Nothing. Only the service
            ' decides what such a range matches.
            inValue.Body.begin_date_s = begin_date_s
            ' Option Strict On at the top of this file means each assignment here compiles only
            ' because the Body field accepts the parameter's type without narrowing. The
            ' Nullable(Of Date) filters therefore cannot be landing in plain Date fields.
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            ' full_amount is Nullable(Of Decimal). Nothing leaves the amount filter unset, while 0
            ' is sent as a real value of zero.
            inValue.Body.full_amount = full_amount
            ' Here waybill_number is one filter among many, while in get_waybill_by_number it is
            ' the only lookup key. Both operations send it as the String given.
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            ' s_user_ids is a single String, as are itypes and statuses. This wrapper neither
            ' splits nor joins them, so any multi-value format is the caller's responsibility.
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            ' If the exchange fails, the exception leaves the method here, so a query that could
            ' not run never looks like an empty list to the caller.
            Dim retVal As LANTADEX.API.wsWayBills.get_waybillsResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybills(inValue)
            Return retVal.Body.get_waybillsResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the waybill query. As with the synchronous one, the
        ''' class's get_waybillsAsync takes nineteen arguments, so a request object cannot be passed
        ''' to it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybillsResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybillsAsync
            Return MyBase.Channel.get_waybillsAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same nineteen arguments in the same order, and equally without
        ''' checks.
        ''' </summary>
        Public Function get_waybillsAsync(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybillsResponse)
            ' The Async twin repeats all nineteen assignments on its own. A filter added to one
            ' wrapper has to be added to the other as well, or synchronous and Async queries with
            ' the same arguments would send different Bodies.
            Dim inValue As LANTADEX.API.wsWayBills.get_waybillsRequest = New LANTADEX.API.wsWayBills.get_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybillsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the buyer-side list. The wrapper below fills seller_tin and
        ''' sets no buyer_tin, so a request built by hand for this operation follows the same rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_buyer_waybills(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybillsRequest) As LANTADEX.API.wsWayBills.get_buyer_waybillsResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_buyer_waybills
            Return MyBase.Channel.get_buyer_waybills(request)
        End Function
        
        ''' <summary>
        ''' Same shape as get_waybills, except the fourth argument is seller_tin, not buyer_tin.
        ''' Both are String in the same position. Switching a call between the seller and buyer
        ''' query compiles without complaint even when that argument was meant for the other side.
        ''' </summary>
        Public Function get_buyer_waybills(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_buyer_waybillsRequest = New LANTADEX.API.wsWayBills.get_buyer_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_buyer_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            ' seller_tin takes the fourth place that buyer_tin holds in get_waybills. Apart from
            ' driver_tin, it is the only TIN filter this wrapper sets.
            inValue.Body.seller_tin = seller_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            Dim retVal As LANTADEX.API.wsWayBills.get_buyer_waybillsResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_buyer_waybills(inValue)
            Return retVal.Body.get_buyer_waybillsResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the buyer-side list. Awaiting it yields
        ''' get_buyer_waybillsResponse, whose Body holds the XElement.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_buyer_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybillsResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_buyer_waybillsAsync
            Return MyBase.Channel.get_buyer_waybillsAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same arguments as get_buyer_waybills, with seller_tin fourth.
        ''' </summary>
        Public Function get_buyer_waybillsAsync(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybillsResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_buyer_waybillsRequest = New LANTADEX.API.wsWayBills.get_buyer_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_buyer_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.seller_tin = seller_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_buyer_waybillsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the extended waybill query. Its request differs from
        ''' get_waybillsRequest in the extra is_confirmed field that the wrapper below fills.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybills_ex(ByVal request As LANTADEX.API.wsWayBills.get_waybills_exRequest) As LANTADEX.API.wsWayBills.get_waybills_exResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybills_ex
            Return MyBase.Channel.get_waybills_ex(request)
        End Function
        
        ''' <summary>
        ''' Identical to get_waybills with one more argument, is_confirmed, at the end. Because it
        ''' is Nullable(Of Integer), leaving it as Nothing keeps the request the same as one built
        ''' by get_waybills, apart from the operation called.
        ''' </summary>
        Public Function get_waybills_ex(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer)) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybills_exRequest = New LANTADEX.API.wsWayBills.get_waybills_exRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybills_exRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            ' is_confirmed is copied unchanged. This wrapper gives no meaning to its values and
            ' does not restrict them to a range.
            inValue.Body.is_confirmed = is_confirmed
            Dim retVal As LANTADEX.API.wsWayBills.get_waybills_exResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybills_ex(inValue)
            Return retVal.Body.get_waybills_exResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_waybills_ex. It returns the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybills_exAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybills_exRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybills_exResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybills_exAsync
            Return MyBase.Channel.get_waybills_exAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same twenty arguments in the same order. The XElement is found
        ''' at Body.get_waybills_exResult.
        ''' </summary>
        Public Function get_waybills_exAsync(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybills_exResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybills_exRequest = New LANTADEX.API.wsWayBills.get_waybills_exRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybills_exRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            ' is_confirmed is filled last, as in the synchronous get_waybills_ex. Nothing stays
            ' Nothing, while 0 is a real Integer value and is sent as one.
            inValue.Body.is_confirmed = is_confirmed
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybills_exAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the extended buyer-side query. The class's
        ''' get_buyer_waybills_ex takes twenty arguments, so a request object reaches the channel
        ''' only through this name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_buyer_waybills_ex(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest) As LANTADEX.API.wsWayBills.get_buyer_waybills_exResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_buyer_waybills_ex
            Return MyBase.Channel.get_buyer_waybills_ex(request)
        End Function
        
        ''' <summary>
        ''' Buyer-side query with seller_tin in fourth place and is_confirmed last. It is easy to
        ''' confuse with get_waybills_ex, because both take twenty arguments of the same types.
        ''' </summary>
        Public Function get_buyer_waybills_ex(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer)) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest = New LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_buyer_waybills_exRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.seller_tin = seller_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            ' is_confirmed is handled as in get_waybills_ex. Nothing leaves the filter unset, and
            ' any Integer, whether zero or negative, is sent as given.
            inValue.Body.is_confirmed = is_confirmed
            Dim retVal As LANTADEX.API.wsWayBills.get_buyer_waybills_exResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_buyer_waybills_ex(inValue)
            Return retVal.Body.get_buyer_waybills_exResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_buyer_waybills_ex. Awaiting it yields the whole
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_buyer_waybills_exAsync(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybills_exResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_buyer_waybills_exAsync
            Return MyBase.Channel.get_buyer_waybills_exAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form keeps get_buyer_waybills_ex's order, with is_confirmed last.
        ''' </summary>
        Public Function get_buyer_waybills_exAsync(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybills_exResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest = New LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_buyer_waybills_exRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.seller_tin = seller_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            inValue.Body.is_confirmed = is_confirmed
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_buyer_waybills_exAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the transporter-side list. A hand-built request for this
        ''' operation gets buyer_tin and no itypes, in line with the wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_transporter_waybills(ByVal request As LANTADEX.API.wsWayBills.get_transporter_waybillsRequest) As LANTADEX.API.wsWayBills.get_transporter_waybillsResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_transporter_waybills
            Return MyBase.Channel.get_transporter_waybills(request)
        End Function
        
        ''' <summary>
        ''' Unlike get_waybills and the buyer queries, this one has no itypes parameter, so
        ''' buyer_tin is the third argument, not the fourth. A call copied from get_waybills with
        ''' one argument not removed still compiles, because the first neighbours are all String,
        ''' but every filter after it shifts one place.
        ''' </summary>
        Public Function get_transporter_waybills(ByVal su As String, ByVal sp As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer)) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_transporter_waybillsRequest = New LANTADEX.API.wsWayBills.get_transporter_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_transporter_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' buyer_tin is the third field filled here, the place where get_waybills fills itypes.
            ' The wrapper sets no itypes value on this Body.
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            ' is_confirmed is the nineteenth and last argument. get_waybills also takes nineteen,
            ' ending in comment, so the argument count alone does not tell the two calls apart.
            inValue.Body.is_confirmed = is_confirmed
            Dim retVal As LANTADEX.API.wsWayBills.get_transporter_waybillsResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_transporter_waybills(inValue)
            Return retVal.Body.get_transporter_waybillsResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the transporter-side list. It returns the channel's
        ''' task without waiting for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_transporter_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_transporter_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_transporter_waybillsResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_transporter_waybillsAsync
            Return MyBase.Channel.get_transporter_waybillsAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form keeps the shorter list without itypes. Its argument order has to match
        ''' the synchronous get_transporter_waybills, not get_waybills.
        ''' </summary>
        Public Function get_transporter_waybillsAsync(ByVal su As String, ByVal sp As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_transporter_waybillsResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_transporter_waybillsRequest = New LANTADEX.API.wsWayBills.get_transporter_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_transporter_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            inValue.Body.is_confirmed = is_confirmed
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_transporter_waybillsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' send_waybill keeps its name on the request form, so it overloads the three-parameter
        ''' wrapper. One send_waybillRequest binds here; su, sp and an Integer bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function send_waybill(ByVal request As LANTADEX.API.wsWayBills.send_waybillRequest) As LANTADEX.API.wsWayBills.send_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.send_waybill
            Return MyBase.Channel.send_waybill(request)
        End Function
        
        ''' <summary>
        ''' Sends by Integer id and returns a String. The String is handed back unchanged; this
        ''' client does not interpret it.
        ''' </summary>
        Public Function send_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As String
            Dim inValue As LANTADEX.API.wsWayBills.send_waybillRequest = New LANTADEX.API.wsWayBills.send_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.send_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' Only the Integer id is sent beside the credentials. No waybill XElement travels with
            ' this call.
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.send_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).send_waybill(inValue)
            Return retVal.Body.send_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form for send_waybill. An exception raised while the channel starts
        ''' the call leaves this method directly, because the task is not awaited here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function send_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.send_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.send_waybillAsync
            Return MyBase.Channel.send_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form returns the whole response. The String is found at
        ''' Body.send_waybillResult.
        ''' </summary>
        Public Function send_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.send_waybillRequest = New LANTADEX.API.wsWayBills.send_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.send_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).send_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request form for send_waybil_vd keeps the operation name. Unlike send_waybill's, its
        ''' Body also gets begin_date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function send_waybil_vd(ByVal request As LANTADEX.API.wsWayBills.send_waybil_vdRequest) As LANTADEX.API.wsWayBills.send_waybil_vdResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.send_waybil_vd
            Return MyBase.Channel.send_waybil_vd(request)
        End Function
        
        ''' <summary>
        ''' begin_date is a plain Date, not Nullable, so it cannot be left out. Passing Nothing from
        ''' VB sends Date.MinValue rather than an empty value, and nothing here rejects it.
        ''' </summary>
        Public Function send_waybil_vd(ByVal su As String, ByVal sp As String, ByVal begin_date As Date, ByVal waybill_id As Integer) As String
            Dim inValue As LANTADEX.API.wsWayBills.send_waybil_vdRequest = New LANTADEX.API.wsWayBills.send_waybil_vdRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.send_waybil_vdRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' No time-zone conversion is done here; the Date goes into the Body as the caller
            ' passed it. Option Strict On means the Body field accepts a Date without narrowing.
            inValue.Body.begin_date = begin_date
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.send_waybil_vdResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).send_waybil_vd(inValue)
            Return retVal.Body.send_waybil_vdResult
        End Function
        
        ''' <summary>
        ''' The Async request form for send_waybil_vd. It overloads the four-parameter wrapper by
        ''' argument count.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function send_waybil_vdAsync(ByVal request As LANTADEX.API.wsWayBills.send_waybil_vdRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybil_vdResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.send_waybil_vdAsync
            Return MyBase.Channel.send_waybil_vdAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form still takes a plain Date for begin_date, so Nothing becomes Date.MinValue
        ''' here too.
        ''' </summary>
        Public Function send_waybil_vdAsync(ByVal su As String, ByVal sp As String, ByVal begin_date As Date, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybil_vdResponse)
            Dim inValue As LANTADEX.API.wsWayBills.send_waybil_vdRequest = New LANTADEX.API.wsWayBills.send_waybil_vdRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.send_waybil_vdRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.begin_date = begin_date
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).send_waybil_vdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' close_waybill keeps its name. Its Integer-returning wrapper below is an overload that
        ''' takes su, sp and the id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function close_waybill(ByVal request As LANTADEX.API.wsWayBills.close_waybillRequest) As LANTADEX.API.wsWayBills.close_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.close_waybill
            Return MyBase.Channel.close_waybill(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Integer result unchanged. Nothing here maps it to success or
        ''' failure.
        ''' </summary>
        Public Function close_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.close_waybillRequest = New LANTADEX.API.wsWayBills.close_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.close_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.close_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).close_waybill(inValue)
            ' A returned Integer always means the service replied. A failed exchange throws before
            ' this Return, so no value here stands for a transport error.
            Return retVal.Body.close_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form for close_waybill. Awaiting it yields close_waybillResponse,
        ''' whose Body holds close_waybillResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function close_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.close_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.close_waybillAsync
            Return MyBase.Channel.close_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of close_waybill. It builds the same three-field request and returns the
        ''' task.
        ''' </summary>
        Public Function close_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.close_waybillRequest = New LANTADEX.API.wsWayBills.close_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.close_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).close_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request form for close_waybill_vd keeps its name, so one close_waybill_vdRequest
        ''' binds here, and su, sp, a Date and an Integer bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function close_waybill_vd(ByVal request As LANTADEX.API.wsWayBills.close_waybill_vdRequest) As LANTADEX.API.wsWayBills.close_waybill_vdResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.close_waybill_vd
            Return MyBase.Channel.close_waybill_vd(request)
        End Function
        
        ''' <summary>
        ''' delivery_date is a plain Date, unlike the Nullable filters of the list queries. Nothing
        ''' becomes Date.MinValue and is sent as such.
        ''' </summary>
        Public Function close_waybill_vd(ByVal su As String, ByVal sp As String, ByVal delivery_date As Date, ByVal waybill_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.close_waybill_vdRequest = New LANTADEX.API.wsWayBills.close_waybill_vdRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.close_waybill_vdRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' close_waybill_vd, like send_waybil_vd, takes the Date before the id.
            ' send_waybill_transporter and close_waybill_transporter take the id first, so a call
            ' copied between these operations must reorder its arguments.
            inValue.Body.delivery_date = delivery_date
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.close_waybill_vdResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).close_waybill_vd(inValue)
            Return retVal.Body.close_waybill_vdResult
        End Function
        
        ''' <summary>
        ''' The Async request form for close_waybill_vd. It returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function close_waybill_vdAsync(ByVal request As LANTADEX.API.wsWayBills.close_waybill_vdRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybill_vdResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.close_waybill_vdAsync
            Return MyBase.Channel.close_waybill_vdAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form has the same Date rule for delivery_date.
        ''' </summary>
        Public Function close_waybill_vdAsync(ByVal su As String, ByVal sp As String, ByVal delivery_date As Date, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybill_vdResponse)
            Dim inValue As LANTADEX.API.wsWayBills.close_waybill_vdRequest = New LANTADEX.API.wsWayBills.close_waybill_vdRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.close_waybill_vdRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.delivery_date = delivery_date
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).close_waybill_vdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' ref_waybill keeps its name on the request form and overloads the three-parameter
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_waybill(ByVal request As LANTADEX.API.wsWayBills.ref_waybillRequest) As LANTADEX.API.wsWayBills.ref_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.ref_waybill
            Return MyBase.Channel.ref_waybill(request)
        End Function
        
        ''' <summary>
        ''' Takes only the id and returns an Integer, unchanged. Unlike ref_waybill_vd, it sends no
        ''' comment.
        ''' </summary>
        Public Function ref_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.ref_waybillRequest = New LANTADEX.API.wsWayBills.ref_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.ref_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.ref_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).ref_waybill(inValue)
            Return retVal.Body.ref_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form for ref_waybill. An exception raised while the call starts is
        ''' thrown from here, not placed in the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.ref_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.ref_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.ref_waybillAsync
            Return MyBase.Channel.ref_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of ref_waybill. The Integer is read from Body.ref_waybillResult after
        ''' awaiting.
        ''' </summary>
        Public Function ref_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.ref_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.ref_waybillRequest = New LANTADEX.API.wsWayBills.ref_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.ref_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).ref_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request form for ref_waybill_vd keeps its name. Its Body has a comment field, which
        ''' the wrapper below fills last.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_waybill_vd(ByVal request As LANTADEX.API.wsWayBills.ref_waybill_vdRequest) As LANTADEX.API.wsWayBills.ref_waybill_vdResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.ref_waybill_vd
            Return MyBase.Channel.ref_waybill_vd(request)
        End Function
        
        ''' <summary>
        ''' Like ref_waybill, with an extra comment String sent verbatim. Nothing or an empty
        ''' comment is not rejected here.
        ''' </summary>
        Public Function ref_waybill_vd(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal comment As String) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.ref_waybill_vdRequest = New LANTADEX.API.wsWayBills.ref_waybill_vdRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.ref_waybill_vdRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            ' comment is assigned as given. It is the only free-text field in this request, so its
            ' length and characters are whatever the caller passes.
            inValue.Body.comment = comment
            Dim retVal As LANTADEX.API.wsWayBills.ref_waybill_vdResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).ref_waybill_vd(inValue)
            Return retVal.Body.ref_waybill_vdResult
        End Function
        
        ''' <summary>
        ''' The Async request form for ref_waybill_vd. Awaiting it yields the whole
        ''' ref_waybill_vdResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ref_waybill_vdAsync(ByVal request As LANTADEX.API.wsWayBills.ref_waybill_vdRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.ref_waybill_vdResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.ref_waybill_vdAsync
            Return MyBase.Channel.ref_waybill_vdAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form keeps comment as the last argument.
        ''' </summary>
        Public Function ref_waybill_vdAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal comment As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.ref_waybill_vdResponse)
            Dim inValue As LANTADEX.API.wsWayBills.ref_waybill_vdRequest = New LANTADEX.API.wsWayBills.ref_waybill_vdRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.ref_waybill_vdRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.comment = comment
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).ref_waybill_vdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' del_waybill keeps its name on the request form. One del_waybillRequest binds here; su,
        ''' sp and the id bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function del_waybill(ByVal request As LANTADEX.API.wsWayBills.del_waybillRequest) As LANTADEX.API.wsWayBills.del_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.del_waybill
            Return MyBase.Channel.del_waybill(request)
        End Function
        
        ''' <summary>
        ''' Deletes by Integer id and returns the service's Integer unchanged. The id is not checked
        ''' locally.
        ''' </summary>
        Public Function del_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.del_waybillRequest = New LANTADEX.API.wsWayBills.del_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.del_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.del_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).del_waybill(inValue)
            ' The Integer comes straight from the response Body. As with close_waybill, a failed
            ' exchange ends in an exception before this point.
            Return retVal.Body.del_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form for del_waybill. It returns the channel's task as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function del_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.del_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.del_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.del_waybillAsync
            Return MyBase.Channel.del_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of del_waybill. It builds the same three-field request and leaves
        ''' del_waybillResult in the awaited Body.
        ''' </summary>
        Public Function del_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.del_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.del_waybillRequest = New LANTADEX.API.wsWayBills.del_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.del_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).del_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' confirm_waybill keeps its name on the request form. One confirm_waybillRequest binds
        ''' here, and the three plain arguments bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function confirm_waybill(ByVal request As LANTADEX.API.wsWayBills.confirm_waybillRequest) As LANTADEX.API.wsWayBills.confirm_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.confirm_waybill
            Return MyBase.Channel.confirm_waybill(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean, where close, ref and del return Integers. Code that handles these
        ''' results together cannot treat them the same way.
        ''' </summary>
        Public Function confirm_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.confirm_waybillRequest = New LANTADEX.API.wsWayBills.confirm_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.confirm_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.confirm_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).confirm_waybill(inValue)
            ' A False comes back here as a normal return, while a failed exchange throws before
            ' this point. Callers can tell a refusal from a transport failure by that difference.
            Return retVal.Body.confirm_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form for confirm_waybill. Awaiting it yields confirm_waybillResponse,
        ''' with the Boolean in its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function confirm_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.confirm_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.confirm_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.confirm_waybillAsync
            Return MyBase.Channel.confirm_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of confirm_waybill. It takes the same three arguments and does not read
        ''' the result.
        ''' </summary>
        Public Function confirm_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.confirm_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.confirm_waybillRequest = New LANTADEX.API.wsWayBills.confirm_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.confirm_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).confirm_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' reject_waybill keeps its name on the request form and overloads the three-parameter
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function reject_waybill(ByVal request As LANTADEX.API.wsWayBills.reject_waybillRequest) As LANTADEX.API.wsWayBills.reject_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.reject_waybill
            Return MyBase.Channel.reject_waybill(request)
        End Function
        
        ''' <summary>
        ''' Same shape and Boolean result as confirm_waybill. Only the operation called differs, so
        ''' mixing up the two compiles without complaint.
        ''' </summary>
        Public Function reject_waybill(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.reject_waybillRequest = New LANTADEX.API.wsWayBills.reject_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.reject_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.reject_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).reject_waybill(inValue)
            Return retVal.Body.reject_waybillResult
        End Function
        
        ''' <summary>
        ''' The Async request form for reject_waybill. Its task yields reject_waybillResponse, not a
        ''' Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function reject_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.reject_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.reject_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.reject_waybillAsync
            Return MyBase.Channel.reject_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of reject_waybill. It builds the same request as confirm_waybillAsync but
        ''' for the other operation.
        ''' </summary>
        Public Function reject_waybillAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.reject_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.reject_waybillRequest = New LANTADEX.API.wsWayBills.reject_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.reject_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).reject_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' save_waybill_transporter keeps its name on the request form. A hand-built
        ''' save_waybill_transporterRequest lets each of the eleven fields be set by name instead of
        ''' by position.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_waybill_transporter(ByVal request As LANTADEX.API.wsWayBills.save_waybill_transporterRequest) As LANTADEX.API.wsWayBills.save_waybill_transporterResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_waybill_transporter
            Return MyBase.Channel.save_waybill_transporter(request)
        End Function
        
        ''' <summary>
        ''' Eleven positional parameters that mix Strings and Integers. chek_driver_tin and trans_id
        ''' are Integers sent as given, and the text fields go out verbatim. A swapped String pair,
        ''' such as reception_info and receiver_info, compiles unnoticed.
        ''' </summary>
        Public Function save_waybill_transporter(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal car_number As String, ByVal driver_tin As String, ByVal chek_driver_tin As Integer, ByVal driver_name As String, ByVal trans_id As Integer, ByVal trans_txt As String, ByVal reception_info As String, ByVal receiver_info As String) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.save_waybill_transporterRequest = New LANTADEX.API.wsWayBills.save_waybill_transporterRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_waybill_transporterRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.car_number = car_number
            inValue.Body.driver_tin = driver_tin
            ' chek_driver_tin is an Integer placed between two Strings. Under Option Strict On, a
            ' String passed here by mistake does not compile, and that is the only type check this
            ' long list offers.
            inValue.Body.chek_driver_tin = chek_driver_tin
            inValue.Body.driver_name = driver_name
            ' trans_id and trans_txt are sent side by side. The wrapper does not check that the
            ' text matches the id, so the caller must choose both consistently.
            inValue.Body.trans_id = trans_id
            inValue.Body.trans_txt = trans_txt
            inValue.Body.reception_info = reception_info
            inValue.Body.receiver_info = receiver_info
            Dim retVal As LANTADEX.API.wsWayBills.save_waybill_transporterResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_waybill_transporter(inValue)
            Return retVal.Body.save_waybill_transporterResult
        End Function
        
        ''' <summary>
        ''' The Async request form for save_waybill_transporter. It returns the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_waybill_transporterAsync(ByVal request As LANTADEX.API.wsWayBills.save_waybill_transporterRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybill_transporterResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_waybill_transporterAsync
            Return MyBase.Channel.save_waybill_transporterAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same eleven arguments in the same order. The Integer result is
        ''' found at Body.save_waybill_transporterResult.
        ''' </summary>
        Public Function save_waybill_transporterAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal car_number As String, ByVal driver_tin As String, ByVal chek_driver_tin As Integer, ByVal driver_name As String, ByVal trans_id As Integer, ByVal trans_txt As String, ByVal reception_info As String, ByVal receiver_info As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybill_transporterResponse)
            Dim inValue As LANTADEX.API.wsWayBills.save_waybill_transporterRequest = New LANTADEX.API.wsWayBills.save_waybill_transporterRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_waybill_transporterRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.car_number = car_number
            inValue.Body.driver_tin = driver_tin
            inValue.Body.chek_driver_tin = chek_driver_tin
            inValue.Body.driver_name = driver_name
            inValue.Body.trans_id = trans_id
            inValue.Body.trans_txt = trans_txt
            inValue.Body.reception_info = reception_info
            inValue.Body.receiver_info = receiver_info
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_waybill_transporterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' send_waybill_transporter keeps its name. Its response carries waybill_number beside the
        ''' Integer result, and the wrapper below hands it back through a ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function send_waybill_transporter(ByVal request As LANTADEX.API.wsWayBills.send_waybill_transporterRequest) As LANTADEX.API.wsWayBills.send_waybill_transporterResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.send_waybill_transporter
            Return MyBase.Channel.send_waybill_transporter(request)
        End Function
        
        ''' <summary>
        ''' waybill_number comes back through a ByRef out parameter, beside the Integer result. It
        ''' is assigned only after the service call returns. If the call throws, the caller's string
        ''' is left as it was.
        ''' </summary>
        Public Function send_waybill_transporter(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal begin_date As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef waybill_number As String) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.send_waybill_transporterRequest = New LANTADEX.API.wsWayBills.send_waybill_transporterRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.send_waybill_transporterRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            ' begin_date is a plain Date and comes after the id here, the reverse of
            ' send_waybil_vd, which takes the Date before the id.
            inValue.Body.begin_date = begin_date
            Dim retVal As LANTADEX.API.wsWayBills.send_waybill_transporterResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).send_waybill_transporter(inValue)
            ' The caller's waybill_number is overwritten with the Body's value even when that
            ' value is Nothing or empty. The previous content survives only when the call throws.
            waybill_number = retVal.Body.waybill_number
            Return retVal.Body.send_waybill_transporterResult
        End Function
        
        ''' <summary>
        ''' The Async request form for send_waybill_transporter. It takes one request argument and
        ''' returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function send_waybill_transporterAsync(ByVal request As LANTADEX.API.wsWayBills.send_waybill_transporterRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybill_transporterResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.send_waybill_transporterAsync
            Return MyBase.Channel.send_waybill_transporterAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes no waybill_number. It is found in the Body of the awaited
        ''' send_waybill_transporterResponse, next to send_waybill_transporterResult.
        ''' </summary>
        Public Function send_waybill_transporterAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal begin_date As Date) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybill_transporterResponse)
            Dim inValue As LANTADEX.API.wsWayBills.send_waybill_transporterRequest = New LANTADEX.API.wsWayBills.send_waybill_transporterRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.send_waybill_transporterRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.begin_date = begin_date
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).send_waybill_transporterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' close_waybill_transporter keeps its name on the request form. One request argument binds
        ''' here, and the six plain arguments bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function close_waybill_transporter(ByVal request As LANTADEX.API.wsWayBills.close_waybill_transporterRequest) As LANTADEX.API.wsWayBills.close_waybill_transporterResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.close_waybill_transporter
            Return MyBase.Channel.close_waybill_transporter(request)
        End Function
        
        ''' <summary>
        ''' delivery_date is a plain Date and comes last, after the two info Strings. Passing
        ''' Nothing sends Date.MinValue.
        ''' </summary>
        Public Function close_waybill_transporter(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal reception_info As String, ByVal receiver_info As String, ByVal delivery_date As Date) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.close_waybill_transporterRequest = New LANTADEX.API.wsWayBills.close_waybill_transporterRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.close_waybill_transporterRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.reception_info = reception_info
            inValue.Body.receiver_info = receiver_info
            ' delivery_date is assigned last, matching its place at the end of the parameter list.
            ' reception_info and receiver_info precede it as two adjacent Strings.
            inValue.Body.delivery_date = delivery_date
            Dim retVal As LANTADEX.API.wsWayBills.close_waybill_transporterResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).close_waybill_transporter(inValue)
            Return retVal.Body.close_waybill_transporterResult
        End Function
        
        ''' <summary>
        ''' The Async request form for close_waybill_transporter. Awaiting it yields the whole
        ''' response with the Integer in its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function close_waybill_transporterAsync(ByVal request As LANTADEX.API.wsWayBills.close_waybill_transporterRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybill_transporterResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.close_waybill_transporterAsync
            Return MyBase.Channel.close_waybill_transporterAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form keeps delivery_date last, as a plain Date.
        ''' </summary>
        Public Function close_waybill_transporterAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal reception_info As String, ByVal receiver_info As String, ByVal delivery_date As Date) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybill_transporterResponse)
            Dim inValue As LANTADEX.API.wsWayBills.close_waybill_transporterRequest = New LANTADEX.API.wsWayBills.close_waybill_transporterRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.close_waybill_transporterRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.reception_info = reception_info
            inValue.Body.receiver_info = receiver_info
            inValue.Body.delivery_date = delivery_date
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).close_waybill_transporterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' save_invoice keeps its name. Its response Body holds both save_invoiceResult and
        ''' out_inv_id, and the wrapper below splits them between the return value and a ByRef
        ''' argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_invoice(ByVal request As LANTADEX.API.wsWayBills.save_invoiceRequest) As LANTADEX.API.wsWayBills.save_invoiceResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_invoice
            Return MyBase.Channel.save_invoice(request)
        End Function
        
        ''' <summary>
        ''' in_inv_id travels to the service and out_inv_id comes back from it. They are separate
        ''' values; nothing here copies one into the other. out_inv_id is written only when the call
        ''' returns without throwing.
        ''' </summary>
        Public Function save_invoice(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal in_inv_id As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef out_inv_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.save_invoiceRequest = New LANTADEX.API.wsWayBills.save_invoiceRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_invoiceRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            ' in_inv_id is sent as given, including 0. Nothing here treats zero as absent or as a
            ' request for anything special.
            inValue.Body.in_inv_id = in_inv_id
            Dim retVal As LANTADEX.API.wsWayBills.save_invoiceResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_invoice(inValue)
            ' For example, a call with in_inv_id 7 leaves out_inv_id holding whatever the reply
            ' carries, which may or may not be 7. The wrapper never compares the two.
            out_inv_id = retVal.Body.out_inv_id
            Return retVal.Body.save_invoiceResult
        End Function
        
        ''' <summary>
        ''' The Async request form for save_invoice. Awaiting it yields save_invoiceResponse, whose
        ''' Body holds both the result and out_inv_id.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_invoiceAsync(ByVal request As LANTADEX.API.wsWayBills.save_invoiceRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_invoiceResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_invoiceAsync
            Return MyBase.Channel.save_invoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form drops out_inv_id. Read it from the Body of the awaited
        ''' save_invoiceResponse.
        ''' </summary>
        Public Function save_invoiceAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal in_inv_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_invoiceResponse)
            Dim inValue As LANTADEX.API.wsWayBills.save_invoiceRequest = New LANTADEX.API.wsWayBills.save_invoiceRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_invoiceRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            inValue.Body.in_inv_id = in_inv_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_invoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' save_waybill_tamplate keeps its name on the request form. One request argument binds
        ''' here; su, sp, v_name and an XElement bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_waybill_tamplate(ByVal request As LANTADEX.API.wsWayBills.save_waybill_tamplateRequest) As LANTADEX.API.wsWayBills.save_waybill_tamplateResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_waybill_tamplate
            Return MyBase.Channel.save_waybill_tamplate(request)
        End Function
        
        ''' <summary>
        ''' Stores the XElement under v_name and returns an Integer. No local check is made for an
        ''' empty name or an empty element.
        ''' </summary>
        Public Function save_waybill_tamplate(ByVal su As String, ByVal sp As String, ByVal v_name As String, ByVal waybill As System.Xml.Linq.XElement) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.save_waybill_tamplateRequest = New LANTADEX.API.wsWayBills.save_waybill_tamplateRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_waybill_tamplateRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' v_name and the waybill element are set independently. Nothing here ties the name to
            ' anything inside the element.
            inValue.Body.v_name = v_name
            inValue.Body.waybill = waybill
            Dim retVal As LANTADEX.API.wsWayBills.save_waybill_tamplateResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_waybill_tamplate(inValue)
            Return retVal.Body.save_waybill_tamplateResult
        End Function
        
        ''' <summary>
        ''' The Async request form for save_waybill_tamplate. It returns the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_waybill_tamplateAsync(ByVal request As LANTADEX.API.wsWayBills.save_waybill_tamplateRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybill_tamplateResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_waybill_tamplateAsync
            Return MyBase.Channel.save_waybill_tamplateAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form returns the whole response. The Integer is found at
        ''' Body.save_waybill_tamplateResult.
        ''' </summary>
        Public Function save_waybill_tamplateAsync(ByVal su As String, ByVal sp As String, ByVal v_name As String, ByVal waybill As System.Xml.Linq.XElement) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybill_tamplateResponse)
            Dim inValue As LANTADEX.API.wsWayBills.save_waybill_tamplateRequest = New LANTADEX.API.wsWayBills.save_waybill_tamplateRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_waybill_tamplateRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.v_name = v_name
            inValue.Body.waybill = waybill
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_waybill_tamplateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the template list. The class's get_waybill_tamplates takes
        ''' two Strings and a ByRef XElement, so a request object reaches the channel only through
        ''' this name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_tamplates(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest) As LANTADEX.API.wsWayBills.get_waybill_tamplatesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_tamplates
            Return MyBase.Channel.get_waybill_tamplates(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer result, and the template list comes back through the ByRef
        ''' waybill_tamplates parameter. That parameter is written only after a call that did not
        ''' throw.
        ''' </summary>
        Public Function get_waybill_tamplates(ByVal su As String, ByVal sp As String, <System.Runtime.InteropServices.OutAttribute()> ByRef waybill_tamplates As System.Xml.Linq.XElement) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest = New LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_tamplatesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_waybill_tamplatesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_tamplates(inValue)
            ' Assigned from the response whatever the Integer result, so the caller should check
            ' that result before trusting the element.
            waybill_tamplates = retVal.Body.waybill_tamplates
            Return retVal.Body.get_waybill_tamplatesResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the template list. Awaiting it yields the response
        ''' with both waybill_tamplates and the Integer result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_tamplatesAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_tamplatesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_tamplatesAsync
            Return MyBase.Channel.get_waybill_tamplatesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form has no out parameter. The list is found at Body.waybill_tamplates, and
        ''' the Integer at Body.get_waybill_tamplatesResult.
        ''' </summary>
        Public Function get_waybill_tamplatesAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_tamplatesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest = New LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_tamplatesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_tamplatesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for get_c_waybill. The class's get_c_waybill takes plain
        ''' arguments and a ByRef XElement, so it cannot accept a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_c_waybill(ByVal request As LANTADEX.API.wsWayBills.get_c_waybillRequest) As LANTADEX.API.wsWayBills.get_c_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_c_waybill
            Return MyBase.Channel.get_c_waybill(request)
        End Function
        
        ''' <summary>
        ''' s_dt and e_dt are plain Dates, so both bounds are always sent; Nothing for either
        ''' becomes Date.MinValue. The out parameter is named waybill_tamplates here too, and it is
        ''' filled from the response's waybill_tamplates field.
        ''' </summary>
        Public Function get_c_waybill(ByVal su As String, ByVal sp As String, ByVal s_dt As Date, ByVal e_dt As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef waybill_tamplates As System.Xml.Linq.XElement) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.get_c_waybillRequest = New LANTADEX.API.wsWayBills.get_c_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_c_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            ' s_dt and e_dt are assigned as given. Nothing checks that s_dt is not later than
            ' e_dt, so a reversed range reaches the service unchanged.
            inValue.Body.s_dt = s_dt
            inValue.Body.e_dt = e_dt
            Dim retVal As LANTADEX.API.wsWayBills.get_c_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_c_waybill(inValue)
            waybill_tamplates = retVal.Body.waybill_tamplates
            Return retVal.Body.get_c_waybillResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_c_waybill. It returns the channel's task without
        ''' waiting for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_c_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.get_c_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_c_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_c_waybillAsync
            Return MyBase.Channel.get_c_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same two plain Dates. The element is found at
        ''' Body.waybill_tamplates of the awaited response.
        ''' </summary>
        Public Function get_c_waybillAsync(ByVal su As String, ByVal sp As String, ByVal s_dt As Date, ByVal e_dt As Date) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_c_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_c_waybillRequest = New LANTADEX.API.wsWayBills.get_c_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_c_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.s_dt = s_dt
            inValue.Body.e_dt = e_dt
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_c_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for fetching one template. The class's get_waybill_tamplate
        ''' takes su, sp, an id and a ByRef XElement, so it cannot take a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_tamplate(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplateRequest) As LANTADEX.API.wsWayBills.get_waybill_tamplateResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_tamplate
            Return MyBase.Channel.get_waybill_tamplate(request)
        End Function
        
        ''' <summary>
        ''' Fetches one template by id. The XElement comes back through the ByRef waybill_tamplate
        ''' parameter, and the Integer through the return value.
        ''' </summary>
        Public Function get_waybill_tamplate(ByVal su As String, ByVal sp As String, ByVal id As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef waybill_tamplate As System.Xml.Linq.XElement) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_tamplateRequest = New LANTADEX.API.wsWayBills.get_waybill_tamplateRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_tamplateRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.id = id
            Dim retVal As LANTADEX.API.wsWayBills.get_waybill_tamplateResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_tamplate(inValue)
            ' Written after every call that returns, independent of the Integer result.
            waybill_tamplate = retVal.Body.waybill_tamplate
            Return retVal.Body.get_waybill_tamplateResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_waybill_tamplate. Awaiting it yields the response
        ''' with the template and the Integer side by side in its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_tamplateAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplateRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_tamplateResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_tamplateAsync
            Return MyBase.Channel.get_waybill_tamplateAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form leaves waybill_tamplate in the response Body instead of an out parameter.
        ''' </summary>
        Public Function get_waybill_tamplateAsync(ByVal su As String, ByVal sp As String, ByVal id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_tamplateResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_tamplateRequest = New LANTADEX.API.wsWayBills.get_waybill_tamplateRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_tamplateRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.id = id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_tamplateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' delete_waybill_tamplate keeps its name on the request form and overloads the
        ''' three-parameter wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function delete_waybill_tamplate(ByVal request As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest) As LANTADEX.API.wsWayBills.delete_waybill_tamplateResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.delete_waybill_tamplate
            Return MyBase.Channel.delete_waybill_tamplate(request)
        End Function
        
        ''' <summary>
        ''' Deletes a template by id and passes back the service's Integer unchanged.
        ''' </summary>
        Public Function delete_waybill_tamplate(ByVal su As String, ByVal sp As String, ByVal id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest = New LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.delete_waybill_tamplateRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.id = id
            Dim retVal As LANTADEX.API.wsWayBills.delete_waybill_tamplateResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).delete_waybill_tamplate(inValue)
            ' A failed exchange throws before this point, so the returned Integer always comes
            ' from a reply.
            Return retVal.Body.delete_waybill_tamplateResult
        End Function
        
        ''' <summary>
        ''' The Async request form for delete_waybill_tamplate. It returns the channel's task as it
        ''' is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function delete_waybill_tamplateAsync(ByVal request As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_waybill_tamplateResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.delete_waybill_tamplateAsync
            Return MyBase.Channel.delete_waybill_tamplateAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of delete_waybill_tamplate. It takes the same id and does not read the
        ''' result.
        ''' </summary>
        Public Function delete_waybill_tamplateAsync(ByVal su As String, ByVal sp As String, ByVal id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_waybill_tamplateResponse)
            Dim inValue As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest = New LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.delete_waybill_tamplateRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.id = id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).delete_waybill_tamplateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' save_bar_code keeps its name on the request form. One request argument binds here; the
        ''' seven plain arguments bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_bar_code(ByVal request As LANTADEX.API.wsWayBills.save_bar_codeRequest) As LANTADEX.API.wsWayBills.save_bar_codeResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_bar_code
            Return MyBase.Channel.save_bar_code(request)
        End Function
        
        ''' <summary>
        ''' unit_id and a_id are Integers and unit_txt is a String. All three are sent as given, so
        ''' this wrapper enforces no pairing between unit_id and unit_txt.
        ''' </summary>
        Public Function save_bar_code(ByVal su As String, ByVal sp As String, ByVal bar_code As String, ByVal goods_name As String, ByVal unit_id As Integer, ByVal unit_txt As String, ByVal a_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.save_bar_codeRequest = New LANTADEX.API.wsWayBills.save_bar_codeRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_bar_codeRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.bar_code = bar_code
            inValue.Body.goods_name = goods_name
            ' unit_id is an Integer between bar_code and goods_name on one side and unit_txt on
            ' the other. A String passed here by position does not compile under Option Strict On,
            ' but a swap between the two leading Strings does.
            inValue.Body.unit_id = unit_id
            inValue.Body.unit_txt = unit_txt
            inValue.Body.a_id = a_id
            Dim retVal As LANTADEX.API.wsWayBills.save_bar_codeResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_bar_code(inValue)
            Return retVal.Body.save_bar_codeResult
        End Function
        
        ''' <summary>
        ''' The Async request form for save_bar_code. Awaiting it yields save_bar_codeResponse, with
        ''' the Integer in its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_bar_codeAsync(ByVal request As LANTADEX.API.wsWayBills.save_bar_codeRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_bar_codeResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_bar_codeAsync
            Return MyBase.Channel.save_bar_codeAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of save_bar_code. It takes the same seven arguments in the same order and
        ''' fills the same fields.
        ''' </summary>
        Public Function save_bar_codeAsync(ByVal su As String, ByVal sp As String, ByVal bar_code As String, ByVal goods_name As String, ByVal unit_id As Integer, ByVal unit_txt As String, ByVal a_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_bar_codeResponse)
            Dim inValue As LANTADEX.API.wsWayBills.save_bar_codeRequest = New LANTADEX.API.wsWayBills.save_bar_codeRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_bar_codeRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.bar_code = bar_code
            inValue.Body.goods_name = goods_name
            inValue.Body.unit_id = unit_id
            inValue.Body.unit_txt = unit_txt
            inValue.Body.a_id = a_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_bar_codeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' delete_bar_code keeps its name on the request form and overloads the three-parameter
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function delete_bar_code(ByVal request As LANTADEX.API.wsWayBills.delete_bar_codeRequest) As LANTADEX.API.wsWayBills.delete_bar_codeResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.delete_bar_code
            Return MyBase.Channel.delete_bar_code(request)
        End Function
        
        ''' <summary>
        ''' Deletes by the bar_code String. The key is not trimmed or normalised here, so it must
        ''' match the stored value exactly.
        ''' </summary>
        Public Function delete_bar_code(ByVal su As String, ByVal sp As String, ByVal bar_code As String) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.delete_bar_codeRequest = New LANTADEX.API.wsWayBills.delete_bar_codeRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.delete_bar_codeRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.bar_code = bar_code
            Dim retVal As LANTADEX.API.wsWayBills.delete_bar_codeResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).delete_bar_code(inValue)
            Return retVal.Body.delete_bar_codeResult
        End Function
        
        ''' <summary>
        ''' The Async request form for delete_bar_code. It returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function delete_bar_codeAsync(ByVal request As LANTADEX.API.wsWayBills.delete_bar_codeRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_bar_codeResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.delete_bar_codeAsync
            Return MyBase.Channel.delete_bar_codeAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of delete_bar_code. The bar_code String is sent as given, without
        ''' trimming.
        ''' </summary>
        Public Function delete_bar_codeAsync(ByVal su As String, ByVal sp As String, ByVal bar_code As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_bar_codeResponse)
            Dim inValue As LANTADEX.API.wsWayBills.delete_bar_codeRequest = New LANTADEX.API.wsWayBills.delete_bar_codeRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.delete_bar_codeRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.bar_code = bar_code
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).delete_bar_codeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the bar-code lookup. The class's get_bar_codes takes a
        ''' ByRef XElement, so a request object reaches the channel only through this name or the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_bar_codes(ByVal request As LANTADEX.API.wsWayBills.get_bar_codesRequest) As LANTADEX.API.wsWayBills.get_bar_codesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_bar_codes
            Return MyBase.Channel.get_bar_codes(request)
        End Function
        
        ''' <summary>
        ''' bar_code is sent as given, and the matches come back through the ByRef bar_codes
        ''' parameter. The return value is the Integer result of the service.
        ''' </summary>
        Public Function get_bar_codes(ByVal su As String, ByVal sp As String, ByVal bar_code As String, <System.Runtime.InteropServices.OutAttribute()> ByRef bar_codes As System.Xml.Linq.XElement) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.get_bar_codesRequest = New LANTADEX.API.wsWayBills.get_bar_codesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_bar_codesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.bar_code = bar_code
            Dim retVal As LANTADEX.API.wsWayBills.get_bar_codesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_bar_codes(inValue)
            ' Written only after the call returns, regardless of the Integer result.
            bar_codes = retVal.Body.bar_codes
            Return retVal.Body.get_bar_codesResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_bar_codes. Awaiting it yields the response with
        ''' bar_codes and the Integer result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_bar_codesAsync(ByVal request As LANTADEX.API.wsWayBills.get_bar_codesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_bar_codesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_bar_codesAsync
            Return MyBase.Channel.get_bar_codesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form has no out parameter. The list is found at Body.bar_codes of the awaited
        ''' response.
        ''' </summary>
        Public Function get_bar_codesAsync(ByVal su As String, ByVal sp As String, ByVal bar_code As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_bar_codesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_bar_codesRequest = New LANTADEX.API.wsWayBills.get_bar_codesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_bar_codesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.bar_code = bar_code
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_bar_codesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' save_car_numbers keeps its name on the request form and overloads the three-parameter
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_car_numbers(ByVal request As LANTADEX.API.wsWayBills.save_car_numbersRequest) As LANTADEX.API.wsWayBills.save_car_numbersResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_car_numbers
            Return MyBase.Channel.save_car_numbers(request)
        End Function
        
        ''' <summary>
        ''' Saves one car_number String as given and returns the service's Integer unchanged.
        ''' </summary>
        Public Function save_car_numbers(ByVal su As String, ByVal sp As String, ByVal car_number As String) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.save_car_numbersRequest = New LANTADEX.API.wsWayBills.save_car_numbersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_car_numbersRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.car_number = car_number
            Dim retVal As LANTADEX.API.wsWayBills.save_car_numbersResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_car_numbers(inValue)
            Return retVal.Body.save_car_numbersResult
        End Function
        
        ''' <summary>
        ''' The Async request form for save_car_numbers. It returns the channel's task as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function save_car_numbersAsync(ByVal request As LANTADEX.API.wsWayBills.save_car_numbersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_car_numbersResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.save_car_numbersAsync
            Return MyBase.Channel.save_car_numbersAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of save_car_numbers. It sends one car_number String and reads nothing
        ''' back itself.
        ''' </summary>
        Public Function save_car_numbersAsync(ByVal su As String, ByVal sp As String, ByVal car_number As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_car_numbersResponse)
            Dim inValue As LANTADEX.API.wsWayBills.save_car_numbersRequest = New LANTADEX.API.wsWayBills.save_car_numbersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.save_car_numbersRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.car_number = car_number
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).save_car_numbersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' delete_car_numbers keeps its name on the request form. One request argument binds here;
        ''' su, sp and the number bind to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function delete_car_numbers(ByVal request As LANTADEX.API.wsWayBills.delete_car_numbersRequest) As LANTADEX.API.wsWayBills.delete_car_numbersResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.delete_car_numbers
            Return MyBase.Channel.delete_car_numbers(request)
        End Function
        
        ''' <summary>
        ''' Deletes by the car_number String. No normalisation is done here, so the value must match
        ''' what save_car_numbers stored.
        ''' </summary>
        Public Function delete_car_numbers(ByVal su As String, ByVal sp As String, ByVal car_number As String) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.delete_car_numbersRequest = New LANTADEX.API.wsWayBills.delete_car_numbersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.delete_car_numbersRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.car_number = car_number
            Dim retVal As LANTADEX.API.wsWayBills.delete_car_numbersResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).delete_car_numbers(inValue)
            Return retVal.Body.delete_car_numbersResult
        End Function
        
        ''' <summary>
        ''' The Async request form for delete_car_numbers. It returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function delete_car_numbersAsync(ByVal request As LANTADEX.API.wsWayBills.delete_car_numbersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_car_numbersResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.delete_car_numbersAsync
            Return MyBase.Channel.delete_car_numbersAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of delete_car_numbers. It sends the car_number String exactly as passed.
        ''' </summary>
        Public Function delete_car_numbersAsync(ByVal su As String, ByVal sp As String, ByVal car_number As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_car_numbersResponse)
            Dim inValue As LANTADEX.API.wsWayBills.delete_car_numbersRequest = New LANTADEX.API.wsWayBills.delete_car_numbersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.delete_car_numbersRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.car_number = car_number
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).delete_car_numbersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the car-number list. The class's get_car_numbers takes a
        ''' ByRef XElement, so it cannot accept a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_car_numbers(ByVal request As LANTADEX.API.wsWayBills.get_car_numbersRequest) As LANTADEX.API.wsWayBills.get_car_numbersResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_car_numbers
            Return MyBase.Channel.get_car_numbers(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter. All stored numbers come back through the ByRef car_numbers parameter,
        ''' and the Integer result through the return value.
        ''' </summary>
        Public Function get_car_numbers(ByVal su As String, ByVal sp As String, <System.Runtime.InteropServices.OutAttribute()> ByRef car_numbers As System.Xml.Linq.XElement) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.get_car_numbersRequest = New LANTADEX.API.wsWayBills.get_car_numbersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_car_numbersRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_car_numbersResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_car_numbers(inValue)
            ' car_numbers is overwritten from the Body before the Integer is returned, whatever
            ' that Integer says. The caller's previous element survives only when the call throws.
            car_numbers = retVal.Body.car_numbers
            Return retVal.Body.get_car_numbersResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_car_numbers. It returns the channel's task
        ''' without waiting for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_car_numbersAsync(ByVal request As LANTADEX.API.wsWayBills.get_car_numbersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_car_numbersResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_car_numbersAsync
            Return MyBase.Channel.get_car_numbersAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form leaves car_numbers in the Body of the awaited response.
        ''' </summary>
        Public Function get_car_numbersAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_car_numbersResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_car_numbersRequest = New LANTADEX.API.wsWayBills.get_car_numbersRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_car_numbersRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_car_numbersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the name lookup. The class's get_name_from_tin takes three
        ''' Strings, so a request object has to use this name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_name_from_tin(ByVal request As LANTADEX.API.wsWayBills.get_name_from_tinRequest) As LANTADEX.API.wsWayBills.get_name_from_tinResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_name_from_tin
            Return MyBase.Channel.get_name_from_tin(request)
        End Function
        
        ''' <summary>
        ''' tin is sent verbatim and the name comes back as a plain String. This wrapper does not
        ''' separate a not-found result from a real name.
        ''' </summary>
        Public Function get_name_from_tin(ByVal su As String, ByVal sp As String, ByVal tin As String) As String
            Dim inValue As LANTADEX.API.wsWayBills.get_name_from_tinRequest = New LANTADEX.API.wsWayBills.get_name_from_tinRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_name_from_tinRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.tin = tin
            Dim retVal As LANTADEX.API.wsWayBills.get_name_from_tinResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_name_from_tin(inValue)
            ' The String is returned as the Body holds it. Any empty or Nothing value reaches the
            ' caller unchanged.
            Return retVal.Body.get_name_from_tinResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_name_from_tin. Awaiting it yields the whole
        ''' response, with the name at Body.get_name_from_tinResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_name_from_tinAsync(ByVal request As LANTADEX.API.wsWayBills.get_name_from_tinRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_name_from_tinResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_name_from_tinAsync
            Return MyBase.Channel.get_name_from_tinAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_name_from_tin. It takes the same three Strings in the same order.
        ''' </summary>
        Public Function get_name_from_tinAsync(ByVal su As String, ByVal sp As String, ByVal tin As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_name_from_tinResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_name_from_tinRequest = New LANTADEX.API.wsWayBills.get_name_from_tinRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_name_from_tinRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.tin = tin
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_name_from_tinAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the error-code list. The class's get_error_codes takes su
        ''' and sp, so get_error_codes(request) on the class does not compile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_error_codes(ByVal request As LANTADEX.API.wsWayBills.get_error_codesRequest) As LANTADEX.API.wsWayBills.get_error_codesResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_error_codes
            Return MyBase.Channel.get_error_codes(request)
        End Function
        
        ''' <summary>
        ''' Returns the full error-code list as an XElement. This client neither caches it nor uses
        ''' it to translate any Integer result.
        ''' </summary>
        Public Function get_error_codes(ByVal su As String, ByVal sp As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_error_codesRequest = New LANTADEX.API.wsWayBills.get_error_codesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_error_codesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Dim retVal As LANTADEX.API.wsWayBills.get_error_codesResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_error_codes(inValue)
            Return retVal.Body.get_error_codesResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_error_codes. It returns the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_error_codesAsync(ByVal request As LANTADEX.API.wsWayBills.get_error_codesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_error_codesResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_error_codesAsync
            Return MyBase.Channel.get_error_codesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_error_codes. The list is at Body.get_error_codesResult of the
        ''' awaited response.
        ''' </summary>
        Public Function get_error_codesAsync(ByVal su As String, ByVal sp As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_error_codesResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_error_codesRequest = New LANTADEX.API.wsWayBills.get_error_codesRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_error_codesRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_error_codesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for get_tin_from_un_id. The class's get_tin_from_un_id takes a
        ''' ByRef name, so a request object reaches the channel only through this name or the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_tin_from_un_id(ByVal request As LANTADEX.API.wsWayBills.get_tin_from_un_idRequest) As LANTADEX.API.wsWayBills.get_tin_from_un_idResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_tin_from_un_id
            Return MyBase.Channel.get_tin_from_un_id(request)
        End Function
        
        ''' <summary>
        ''' Reverse lookup: un_id goes in, the tin String is returned and name is set through ByRef.
        ''' name is written only when the call returns without throwing.
        ''' </summary>
        Public Function get_tin_from_un_id(ByVal su As String, ByVal sp As String, ByVal un_id As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef name As String) As String
            Dim inValue As LANTADEX.API.wsWayBills.get_tin_from_un_idRequest = New LANTADEX.API.wsWayBills.get_tin_from_un_idRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_tin_from_un_idRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.un_id = un_id
            Dim retVal As LANTADEX.API.wsWayBills.get_tin_from_un_idResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_tin_from_un_id(inValue)
            ' name is written from the Body before the tin is returned. Both values come from the
            ' same response, so they always belong to the same reply.
            name = retVal.Body.name
            Return retVal.Body.get_tin_from_un_idResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_tin_from_un_id. Awaiting it yields the response
        ''' holding both the tin and the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_tin_from_un_idAsync(ByVal request As LANTADEX.API.wsWayBills.get_tin_from_un_idRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_tin_from_un_idResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_tin_from_un_idAsync
            Return MyBase.Channel.get_tin_from_un_idAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form leaves name in the Body of the awaited response, beside
        ''' get_tin_from_un_idResult.
        ''' </summary>
        Public Function get_tin_from_un_idAsync(ByVal su As String, ByVal sp As String, ByVal un_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_tin_from_un_idResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_tin_from_un_idRequest = New LANTADEX.API.wsWayBills.get_tin_from_un_idRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_tin_from_un_idRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.un_id = un_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_tin_from_un_idAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the payer-type lookup. The class's
        ''' get_payer_type_from_un_id takes su, sp and an Integer, so it cannot accept a request
        ''' object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_payer_type_from_un_id(ByVal request As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest) As LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_payer_type_from_un_id
            Return MyBase.Channel.get_payer_type_from_un_id(request)
        End Function
        
        ''' <summary>
        ''' The payer type comes back as a bare Integer. No mapping to named values exists in this
        ''' client.
        ''' </summary>
        Public Function get_payer_type_from_un_id(ByVal su As String, ByVal sp As String, ByVal un_id As Integer) As Integer
            Dim inValue As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest = New LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.un_id = un_id
            Dim retVal As LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_payer_type_from_un_id(inValue)
            Return retVal.Body.get_payer_type_from_un_idResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_payer_type_from_un_id. It returns the channel's
        ''' task as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_payer_type_from_un_idAsync(ByVal request As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_payer_type_from_un_idAsync
            Return MyBase.Channel.get_payer_type_from_un_idAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_payer_type_from_un_id. The Integer is read from
        ''' Body.get_payer_type_from_un_idResult after awaiting.
        ''' </summary>
        Public Function get_payer_type_from_un_idAsync(ByVal su As String, ByVal sp As String, ByVal un_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest = New LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.un_id = un_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_payer_type_from_un_idAsync(inValue)
        End Function
        
        ''' <summary>
        ''' is_vat_payer keeps its name on the request form, so it overloads the three-parameter
        ''' wrapper. One is_vat_payerRequest binds here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function is_vat_payer(ByVal request As LANTADEX.API.wsWayBills.is_vat_payerRequest) As LANTADEX.API.wsWayBills.is_vat_payerResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.is_vat_payer
            Return MyBase.Channel.is_vat_payer(request)
        End Function
        
        ''' <summary>
        ''' Takes the Integer un_id. is_vat_payer_tin answers the same kind of question from a
        ''' String tin, so pick the method that matches the key you hold.
        ''' </summary>
        Public Function is_vat_payer(ByVal su As String, ByVal sp As String, ByVal un_id As Integer) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.is_vat_payerRequest = New LANTADEX.API.wsWayBills.is_vat_payerRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.is_vat_payerRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.un_id = un_id
            Dim retVal As LANTADEX.API.wsWayBills.is_vat_payerResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).is_vat_payer(inValue)
            Return retVal.Body.is_vat_payerResult
        End Function
        
        ''' <summary>
        ''' The Async request form for is_vat_payer. Awaiting it yields is_vat_payerResponse, with
        ''' the Boolean in its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function is_vat_payerAsync(ByVal request As LANTADEX.API.wsWayBills.is_vat_payerRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.is_vat_payerResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.is_vat_payerAsync
            Return MyBase.Channel.is_vat_payerAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of is_vat_payer. It takes the Integer un_id, not a tin String.
        ''' </summary>
        Public Function is_vat_payerAsync(ByVal su As String, ByVal sp As String, ByVal un_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.is_vat_payerResponse)
            Dim inValue As LANTADEX.API.wsWayBills.is_vat_payerRequest = New LANTADEX.API.wsWayBills.is_vat_payerRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.is_vat_payerRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.un_id = un_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).is_vat_payerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' is_vat_payer_tin keeps its name on the request form and overloads the three-String
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function is_vat_payer_tin(ByVal request As LANTADEX.API.wsWayBills.is_vat_payer_tinRequest) As LANTADEX.API.wsWayBills.is_vat_payer_tinResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.is_vat_payer_tin
            Return MyBase.Channel.is_vat_payer_tin(request)
        End Function
        
        ''' <summary>
        ''' String-keyed twin of is_vat_payer. tin is sent verbatim.
        ''' </summary>
        Public Function is_vat_payer_tin(ByVal su As String, ByVal sp As String, ByVal tin As String) As Boolean
            Dim inValue As LANTADEX.API.wsWayBills.is_vat_payer_tinRequest = New LANTADEX.API.wsWayBills.is_vat_payer_tinRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.is_vat_payer_tinRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.tin = tin
            Dim retVal As LANTADEX.API.wsWayBills.is_vat_payer_tinResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).is_vat_payer_tin(inValue)
            Return retVal.Body.is_vat_payer_tinResult
        End Function
        
        ''' <summary>
        ''' The Async request form for is_vat_payer_tin. It returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function is_vat_payer_tinAsync(ByVal request As LANTADEX.API.wsWayBills.is_vat_payer_tinRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.is_vat_payer_tinResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.is_vat_payer_tinAsync
            Return MyBase.Channel.is_vat_payer_tinAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of is_vat_payer_tin. tin goes into the Body as the String passed.
        ''' </summary>
        Public Function is_vat_payer_tinAsync(ByVal su As String, ByVal sp As String, ByVal tin As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.is_vat_payer_tinResponse)
            Dim inValue As LANTADEX.API.wsWayBills.is_vat_payer_tinRequest = New LANTADEX.API.wsWayBills.is_vat_payer_tinRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.is_vat_payer_tinRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.tin = tin
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).is_vat_payer_tinAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for get_adjusted_waybills. The class's get_adjusted_waybills
        ''' takes su, sp and an Integer, so a request object has to use this name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_adjusted_waybills(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest) As LANTADEX.API.wsWayBills.get_adjusted_waybillsResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_adjusted_waybills
            Return MyBase.Channel.get_adjusted_waybills(request)
        End Function
        
        ''' <summary>
        ''' Keyed by waybill_id. get_adjusted_waybill below takes a parameter named id, and the two
        ''' should not be assumed to be the same value.
        ''' </summary>
        Public Function get_adjusted_waybills(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest = New LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_adjusted_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.get_adjusted_waybillsResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_adjusted_waybills(inValue)
            Return retVal.Body.get_adjusted_waybillsResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_adjusted_waybills. Awaiting it yields the whole
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_adjusted_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_adjusted_waybillsResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_adjusted_waybillsAsync
            Return MyBase.Channel.get_adjusted_waybillsAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_adjusted_waybills. It sends waybill_id, not the id field that
        ''' get_adjusted_waybill uses.
        ''' </summary>
        Public Function get_adjusted_waybillsAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_adjusted_waybillsResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest = New LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_adjusted_waybillsRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_adjusted_waybillsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for get_adjusted_waybill. The class's get_adjusted_waybill
        ''' takes su, sp and an Integer, so it cannot accept a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_adjusted_waybill(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillRequest) As LANTADEX.API.wsWayBills.get_adjusted_waybillResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_adjusted_waybill
            Return MyBase.Channel.get_adjusted_waybill(request)
        End Function
        
        ''' <summary>
        ''' Takes id rather than waybill_id and returns an XElement as received.
        ''' </summary>
        Public Function get_adjusted_waybill(ByVal su As String, ByVal sp As String, ByVal id As Integer) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_adjusted_waybillRequest = New LANTADEX.API.wsWayBills.get_adjusted_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_adjusted_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.id = id
            Dim retVal As LANTADEX.API.wsWayBills.get_adjusted_waybillResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_adjusted_waybill(inValue)
            Return retVal.Body.get_adjusted_waybillResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_adjusted_waybill. It returns the channel's task
        ''' without waiting for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_adjusted_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_adjusted_waybillResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_adjusted_waybillAsync
            Return MyBase.Channel.get_adjusted_waybillAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async twin of get_adjusted_waybill. It fills the Body's id field, unlike
        ''' get_adjusted_waybillsAsync, which fills waybill_id.
        ''' </summary>
        Public Function get_adjusted_waybillAsync(ByVal su As String, ByVal sp As String, ByVal id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_adjusted_waybillResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_adjusted_waybillRequest = New LANTADEX.API.wsWayBills.get_adjusted_waybillRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_adjusted_waybillRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.id = id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_adjusted_waybillAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the PDF download. The class's get_print_pdf takes su, sp
        ''' and an Integer, so a request object reaches the channel only through this name or the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_print_pdf(ByVal request As LANTADEX.API.wsWayBills.get_print_pdfRequest) As LANTADEX.API.wsWayBills.get_print_pdfResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_print_pdf
            Return MyBase.Channel.get_print_pdf(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw Byte() from the response Body with no decoding. Large documents depend
        ''' on the binding's receive limit set in the constructor.
        ''' </summary>
        Public Function get_print_pdf(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As Byte()
            Dim inValue As LANTADEX.API.wsWayBills.get_print_pdfRequest = New LANTADEX.API.wsWayBills.get_print_pdfRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_print_pdfRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Dim retVal As LANTADEX.API.wsWayBills.get_print_pdfResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_print_pdf(inValue)
            ' If the exchange fails, for instance because the reply exceeds the binding's size
            ' limit, the exception leaves the method before this Return. No partial array is
            ' handed back.
            Return retVal.Body.get_print_pdfResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for get_print_pdf. Awaiting it yields the whole response,
        ''' including the Byte().
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_print_pdfAsync(ByVal request As LANTADEX.API.wsWayBills.get_print_pdfRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_print_pdfResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_print_pdfAsync
            Return MyBase.Channel.get_print_pdfAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form exposes the bytes at Body.get_print_pdfResult of the awaited response.
        ''' </summary>
        Public Function get_print_pdfAsync(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_print_pdfResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_print_pdfRequest = New LANTADEX.API.wsWayBills.get_print_pdfRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_print_pdfRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.waybill_id = waybill_id
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_print_pdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the goods list. Building a get_waybill_goods_listRequest by
        ''' hand sets each filter by name instead of by its position among nineteen.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_goods_list(ByVal request As LANTADEX.API.wsWayBills.get_waybill_goods_listRequest) As LANTADEX.API.wsWayBills.get_waybill_goods_listResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_goods_list
            Return MyBase.Channel.get_waybill_goods_list(request)
        End Function
        
        ''' <summary>
        ''' Takes exactly the filter list of get_waybills, in the same order, and no is_confirmed. A
        ''' get_waybills call can be redirected here argument for argument, but the result is the
        ''' goods list rather than the waybills.
        ''' </summary>
        Public Function get_waybill_goods_list(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_goods_listRequest = New LANTADEX.API.wsWayBills.get_waybill_goods_listRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_goods_listRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            ' If the exchange fails, the exception leaves the method here, so a query that could
            ' not run never looks like an empty goods list.
            Dim retVal As LANTADEX.API.wsWayBills.get_waybill_goods_listResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_goods_list(inValue)
            Return retVal.Body.get_waybill_goods_listResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the goods list. It returns the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_waybill_goods_listAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_goods_listRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_goods_listResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_waybill_goods_listAsync
            Return MyBase.Channel.get_waybill_goods_listAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form takes the same nineteen arguments as get_waybills, in the same order.
        ''' </summary>
        Public Function get_waybill_goods_listAsync(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_goods_listResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_waybill_goods_listRequest = New LANTADEX.API.wsWayBills.get_waybill_goods_listRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_waybill_goods_listRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.buyer_tin = buyer_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_waybill_goods_listAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The renamed request form for the buyer-side goods list. The wrapper below fills
        ''' seller_tin and no buyer_tin, so a request built by hand should follow the same rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_buyer_waybilll_goods_list(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest) As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponse Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_buyer_waybilll_goods_list
            Return MyBase.Channel.get_buyer_waybilll_goods_list(request)
        End Function
        
        ''' <summary>
        ''' Buyer-side counterpart of get_waybill_goods_list: seller_tin sits where buyer_tin was,
        ''' and the operation name is used as it stands.
        ''' </summary>
        Public Function get_buyer_waybilll_goods_list(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Xml.Linq.XElement
            Dim inValue As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest = New LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            ' seller_tin is filled in fourth place, where get_waybill_goods_list fills buyer_tin.
            ' The rest of the nineteen assignments match that method one for one.
            inValue.Body.seller_tin = seller_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            Dim retVal As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponse = CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_buyer_waybilll_goods_list(inValue)
            Return retVal.Body.get_buyer_waybilll_goods_listResult
        End Function
        
        ''' <summary>
        ''' The renamed Async request form for the buyer-side goods list. Awaiting it yields the
        ''' whole response, with the XElement in its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsWayBills_WayBillsSoap_get_buyer_waybilll_goods_listAsync(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponse) Implements LANTADEX.API.wsWayBills.WayBillsSoap.get_buyer_waybilll_goods_listAsync
            Return MyBase.Channel.get_buyer_waybilll_goods_listAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form of the buyer goods list, with seller_tin in fourth place.
        ''' </summary>
        Public Function get_buyer_waybilll_goods_listAsync(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponse)
            Dim inValue As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest = New LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest()
            inValue.Body = New LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequestBody()
            inValue.Body.su = su
            inValue.Body.sp = sp
            inValue.Body.itypes = itypes
            inValue.Body.seller_tin = seller_tin
            inValue.Body.statuses = statuses
            inValue.Body.car_number = car_number
            inValue.Body.begin_date_s = begin_date_s
            inValue.Body.begin_date_e = begin_date_e
            inValue.Body.create_date_s = create_date_s
            inValue.Body.create_date_e = create_date_e
            inValue.Body.driver_tin = driver_tin
            inValue.Body.delivery_date_s = delivery_date_s
            inValue.Body.delivery_date_e = delivery_date_e
            inValue.Body.full_amount = full_amount
            inValue.Body.waybill_number = waybill_number
            inValue.Body.close_date_s = close_date_s
            inValue.Body.close_date_e = close_date_e
            inValue.Body.s_user_ids = s_user_ids
            inValue.Body.comment = comment
            Return CType(Me,LANTADEX.API.wsWayBills.WayBillsSoap).get_buyer_waybilll_goods_listAsync(inValue)
        End Function
    End Class
End Namespace
