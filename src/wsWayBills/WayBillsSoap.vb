Namespace wsWayBills
    
    ''' <summary>
    ''' Service contract for the waybill SOAP web service, declared for Windows Communication
    ''' Foundation. ConfigurationName must equal the contract attribute of the client endpoint in
    ''' the application configuration. If either side is renamed on its own, creating a channel or
    ''' client fails to find a matching endpoint. The GeneratedCode attribute marks this file as
    ''' tool output, so regenerating the service reference rewrites it and any hand edits are lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="wsWayBills.WayBillsSoap")>  _
    Public Interface WayBillsSoap
        
        ''' <summary>
        ''' Every operation appears twice with the same Action: once as a blocking method and once
        ''' as a Task-returning method whose name adds Async. WCF treats such a pair as one
        ''' operation, so the same SOAP message is sent either way. The names must stay in step. If
        ''' one is renamed while the Action stays shared, WCF sees two separate operations with one
        ''' Action and rejects the contract. ReplyAction "*" means the Action header of the reply is
        ''' not checked against any expected value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/what_is_my_ip", ReplyAction:="*")>  _
        Function what_is_my_ip(ByVal request As LANTADEX.API.wsWayBills.what_is_my_ipRequest) As LANTADEX.API.wsWayBills.what_is_my_ipResponse
        
        ''' <summary>
        ''' The Task completes when the reply arrives instead of blocking the calling thread.
        ''' Transport errors and SOAP faults show up when the Task is awaited, not at the call
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/what_is_my_ip", ReplyAction:="*")>  _
        Function what_is_my_ipAsync(ByVal request As LANTADEX.API.wsWayBills.what_is_my_ipRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.what_is_my_ipResponse)
        
        ''' <summary>
        ''' The Action URI is the SOAPAction value the server dispatches on. It is the tempuri.org
        ''' namespace followed by the operation name, and it must match the server character for
        ''' character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_server_time", ReplyAction:="*")>  _
        Function get_server_time(ByVal request As LANTADEX.API.wsWayBills.get_server_timeRequest) As LANTADEX.API.wsWayBills.get_server_timeResponse
        
        ''' <summary>
        ''' The Task-based twin of get_server_time takes the same get_server_timeRequest object. A
        ''' caller can switch between the blocking and awaited forms without building a different
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_server_time", ReplyAction:="*")>  _
        Function get_server_timeAsync(ByVal request As LANTADEX.API.wsWayBills.get_server_timeRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_server_timeResponse)
        
        ''' <summary>
        ''' create_service_user and update_service_user have separate Actions and separate request
        ''' types. A request built for one cannot be passed to the other, so the compiler catches
        ''' the mismatch before any message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/create_service_user", ReplyAction:="*")>  _
        Function create_service_user(ByVal request As LANTADEX.API.wsWayBills.create_service_userRequest) As LANTADEX.API.wsWayBills.create_service_userResponse
        
        ''' <summary>
        ''' Awaiting this Task yields a create_service_userResponse. A fault returned by the server
        ''' is raised as an exception at the await, not when the method hands back the Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/create_service_user", ReplyAction:="*")>  _
        Function create_service_userAsync(ByVal request As LANTADEX.API.wsWayBills.create_service_userRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.create_service_userResponse)
        
        ''' <summary>
        ''' Like every operation on this contract, this one takes a single wrapper object, and all
        ''' values travel inside update_service_userRequest. Adding a field to the message means
        ''' changing that type, while this signature stays as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/update_service_user", ReplyAction:="*")>  _
        Function update_service_user(ByVal request As LANTADEX.API.wsWayBills.update_service_userRequest) As LANTADEX.API.wsWayBills.update_service_userResponse
        
        ''' <summary>
        ''' This method shares the update_service_user Action with the blocking method above. WCF
        ''' pairs the two by name, so both put the same message on the wire and the server cannot
        ''' tell which one the client used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/update_service_user", ReplyAction:="*")>  _
        Function update_service_userAsync(ByVal request As LANTADEX.API.wsWayBills.update_service_userRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.update_service_userResponse)
        
        ''' <summary>
        ''' get_service_users has its own request type, distinct from the create, update and chek
        ''' operations around it. The shape of its reply is set entirely by
        ''' get_service_usersResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_service_users", ReplyAction:="*")>  _
        Function get_service_users(ByVal request As LANTADEX.API.wsWayBills.get_service_usersRequest) As LANTADEX.API.wsWayBills.get_service_usersResponse
        
        ''' <summary>
        ''' This is the awaited form of get_service_users. The calling thread is free while the
        ''' request is outstanding, and the result is the same response type the blocking method
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_service_users", ReplyAction:="*")>  _
        Function get_service_usersAsync(ByVal request As LANTADEX.API.wsWayBills.get_service_usersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_service_usersResponse)
        
        ''' <summary>
        ''' This Action is spelled "chek", unlike the "check" spelling one might expect. The server
        ''' matches the string exactly, so aligning it with other names would make every call fail
        ''' to dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/chek_service_user", ReplyAction:="*")>  _
        Function chek_service_user(ByVal request As LANTADEX.API.wsWayBills.chek_service_userRequest) As LANTADEX.API.wsWayBills.chek_service_userResponse
        
        ''' <summary>
        ''' The Task-based twin carries the same "chek" Action. Both copies of the string must
        ''' change together; otherwise the pair splits into two operations that no longer share one
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/chek_service_user", ReplyAction:="*")>  _
        Function chek_service_userAsync(ByVal request As LANTADEX.API.wsWayBills.chek_service_userRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.chek_service_userResponse)
        
        ''' <summary>
        ''' The Action get_akciz_codes is used as written. A request object is still required here,
        ''' as for every lookup on this contract, and the get_akciz_codesRequest type decides what,
        ''' if anything, it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_akciz_codes", ReplyAction:="*")>  _
        Function get_akciz_codes(ByVal request As LANTADEX.API.wsWayBills.get_akciz_codesRequest) As LANTADEX.API.wsWayBills.get_akciz_codesResponse
        
        ''' <summary>
        ''' This is the Task-returning form of get_akciz_codes, with the same Action and message
        ''' types as the blocking method. A failure shows up only when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_akciz_codes", ReplyAction:="*")>  _
        Function get_akciz_codesAsync(ByVal request As LANTADEX.API.wsWayBills.get_akciz_codesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_akciz_codesResponse)
        
        ''' <summary>
        ''' get_waybill_types, get_waybill_units, get_trans_types and get_wood_types are four
        ''' separate operations. Each has its own Action and its own response type, so a result read
        ''' from one cannot be handed to code that expects another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_types", ReplyAction:="*")>  _
        Function get_waybill_types(ByVal request As LANTADEX.API.wsWayBills.get_waybill_typesRequest) As LANTADEX.API.wsWayBills.get_waybill_typesResponse
        
        ''' <summary>
        ''' This is the awaited form of get_waybill_types. It sends the identical SOAP message and
        ''' returns the same get_waybill_typesResponse, once the Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_types", ReplyAction:="*")>  _
        Function get_waybill_typesAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_typesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_typesResponse)
        
        ''' <summary>
        ''' The Action here is get_waybill_units, which differs from get_waybill_types only in its
        ''' last word. A typo in either string would send the request to the other operation or to
        ''' none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_units", ReplyAction:="*")>  _
        Function get_waybill_units(ByVal request As LANTADEX.API.wsWayBills.get_waybill_unitsRequest) As LANTADEX.API.wsWayBills.get_waybill_unitsResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_waybill_units, with the same Action and message
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_units", ReplyAction:="*")>  _
        Function get_waybill_unitsAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_unitsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_unitsResponse)
        
        ''' <summary>
        ''' The Action is get_trans_types, with the shortened prefix kept exactly as written. It is
        ''' matched character for character, like every Action on this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_trans_types", ReplyAction:="*")>  _
        Function get_trans_types(ByVal request As LANTADEX.API.wsWayBills.get_trans_typesRequest) As LANTADEX.API.wsWayBills.get_trans_typesResponse
        
        ''' <summary>
        ''' This is the awaited form of get_trans_types. No separate configuration is needed for it,
        ''' because it uses the same contract and endpoint as the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_trans_types", ReplyAction:="*")>  _
        Function get_trans_typesAsync(ByVal request As LANTADEX.API.wsWayBills.get_trans_typesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_trans_typesResponse)
        
        ''' <summary>
        ''' get_wood_types takes its own request wrapper, separate from the other type lookups. Its
        ''' response type is get_wood_typesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_wood_types", ReplyAction:="*")>  _
        Function get_wood_types(ByVal request As LANTADEX.API.wsWayBills.get_wood_typesRequest) As LANTADEX.API.wsWayBills.get_wood_typesResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_wood_types, sharing the get_wood_types Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_wood_types", ReplyAction:="*")>  _
        Function get_wood_typesAsync(ByVal request As LANTADEX.API.wsWayBills.get_wood_typesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_wood_typesResponse)
        
        ''' <summary>
        ''' save_waybill and send_waybill are separate operations with separate Actions. Nothing in
        ''' this contract chains one to the other, so any order in which they must be called is left
        ''' to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_waybill", ReplyAction:="*")>  _
        Function save_waybill(ByVal request As LANTADEX.API.wsWayBills.save_waybillRequest) As LANTADEX.API.wsWayBills.save_waybillResponse
        
        ''' <summary>
        ''' Awaiting this Task yields a save_waybillResponse. The message sent is the same one the
        ''' blocking save_waybill sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_waybill", ReplyAction:="*")>  _
        Function save_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.save_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybillResponse)
        
        ''' <summary>
        ''' get_waybill and get_waybill_by_number take different request types. A caller picks the
        ''' operation by which wrapper it builds, and the server dispatches on the Action, not on
        ''' the fields inside the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill", ReplyAction:="*")>  _
        Function get_waybill(ByVal request As LANTADEX.API.wsWayBills.get_waybillRequest) As LANTADEX.API.wsWayBills.get_waybillResponse
        
        ''' <summary>
        ''' This is the awaited form of get_waybill, with the same Action and types as the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill", ReplyAction:="*")>  _
        Function get_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybillResponse)
        
        ''' <summary>
        ''' get_waybill_by_number has its own Action, distinct from get_waybill. Its reply arrives
        ''' as get_waybill_by_numberResponse, which is a separate type from get_waybillResponse even
        ''' where the two look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_by_number", ReplyAction:="*")>  _
        Function get_waybill_by_number(ByVal request As LANTADEX.API.wsWayBills.get_waybill_by_numberRequest) As LANTADEX.API.wsWayBills.get_waybill_by_numberResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_waybill_by_number. Faults surface at the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_by_number", ReplyAction:="*")>  _
        Function get_waybill_by_numberAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_by_numberRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_by_numberResponse)
        
        ''' <summary>
        ''' get_waybills, get_buyer_waybills and get_transporter_waybills are three distinct Actions
        ''' with three request types. Each call reaches only the operation its method names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybills", ReplyAction:="*")>  _
        Function get_waybills(ByVal request As LANTADEX.API.wsWayBills.get_waybillsRequest) As LANTADEX.API.wsWayBills.get_waybillsResponse
        
        ''' <summary>
        ''' This is the awaited form of get_waybills. It is paired by name with the blocking method,
        ''' so the Action strings on the two must stay identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybills", ReplyAction:="*")>  _
        Function get_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybillsResponse)
        
        ''' <summary>
        ''' get_buyer_waybills has its own Action and message types. It is not a get_waybills
        ''' request with a different field set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_buyer_waybills", ReplyAction:="*")>  _
        Function get_buyer_waybills(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybillsRequest) As LANTADEX.API.wsWayBills.get_buyer_waybillsResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_buyer_waybills, sending the same SOAP message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_buyer_waybills", ReplyAction:="*")>  _
        Function get_buyer_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybillsResponse)
        
        ''' <summary>
        ''' The _ex operation is separate from get_waybills, with its own Action and its own request
        ''' and response types. Switching between them means changing both the method called and the
        ''' objects built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybills_ex", ReplyAction:="*")>  _
        Function get_waybills_ex(ByVal request As LANTADEX.API.wsWayBills.get_waybills_exRequest) As LANTADEX.API.wsWayBills.get_waybills_exResponse
        
        ''' <summary>
        ''' This is the awaited form of get_waybills_ex, with the same Action and
        ''' get_waybills_exRequest type as the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybills_ex", ReplyAction:="*")>  _
        Function get_waybills_exAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybills_exRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybills_exResponse)
        
        ''' <summary>
        ''' This is the buyer-side counterpart of get_waybills_ex. Like that operation, it has its
        ''' own request and response types rather than sharing those of get_buyer_waybills.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_buyer_waybills_ex", ReplyAction:="*")>  _
        Function get_buyer_waybills_ex(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest) As LANTADEX.API.wsWayBills.get_buyer_waybills_exResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_buyer_waybills_ex, sharing its Action and message
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_buyer_waybills_ex", ReplyAction:="*")>  _
        Function get_buyer_waybills_exAsync(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybills_exResponse)
        
        ''' <summary>
        ''' get_transporter_waybills has its own Action, separate from the plain and buyer listings.
        ''' Its response is get_transporter_waybillsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_transporter_waybills", ReplyAction:="*")>  _
        Function get_transporter_waybills(ByVal request As LANTADEX.API.wsWayBills.get_transporter_waybillsRequest) As LANTADEX.API.wsWayBills.get_transporter_waybillsResponse
        
        ''' <summary>
        ''' This is the awaited form of get_transporter_waybills, identical on the wire to the
        ''' blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_transporter_waybills", ReplyAction:="*")>  _
        Function get_transporter_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_transporter_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_transporter_waybillsResponse)
        
        ''' <summary>
        ''' send_waybill takes its own request type, separate from save_waybill, send_waybil_vd and
        ''' send_waybill_transporter. Each of these four reaches a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/send_waybill", ReplyAction:="*")>  _
        Function send_waybill(ByVal request As LANTADEX.API.wsWayBills.send_waybillRequest) As LANTADEX.API.wsWayBills.send_waybillResponse
        
        ''' <summary>
        ''' This is the Task-based twin of send_waybill. When the Task completes it yields a
        ''' send_waybillResponse, and when the call fails the exception is raised at the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/send_waybill", ReplyAction:="*")>  _
        Function send_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.send_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybillResponse)
        
        ''' <summary>
        ''' This Action has a single "l" in "waybil", while the neighbouring send_waybill,
        ''' close_waybill_vd and ref_waybill_vd use two. The string is matched exactly, so it must
        ''' stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/send_waybil_vd", ReplyAction:="*")>  _
        Function send_waybil_vd(ByVal request As LANTADEX.API.wsWayBills.send_waybil_vdRequest) As LANTADEX.API.wsWayBills.send_waybil_vdResponse
        
        ''' <summary>
        ''' The awaited twin repeats the single-l "send_waybil_vd" Action. Correcting the spelling
        ''' in only one of the two copies would break the pairing and the dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/send_waybil_vd", ReplyAction:="*")>  _
        Function send_waybil_vdAsync(ByVal request As LANTADEX.API.wsWayBills.send_waybil_vdRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybil_vdResponse)
        
        ''' <summary>
        ''' close_waybill has its own Action and request type. It is not interchangeable with
        ''' close_waybill_vd or close_waybill_transporter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/close_waybill", ReplyAction:="*")>  _
        Function close_waybill(ByVal request As LANTADEX.API.wsWayBills.close_waybillRequest) As LANTADEX.API.wsWayBills.close_waybillResponse
        
        ''' <summary>
        ''' This is the awaited form of close_waybill, sharing its Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/close_waybill", ReplyAction:="*")>  _
        Function close_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.close_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybillResponse)
        
        ''' <summary>
        ''' The _vd operations have their own Actions, distinct from the plain send, close and ref
        ''' operations. A call goes to whichever Action the chosen method carries; the variants are
        ''' not interchangeable behind one method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/close_waybill_vd", ReplyAction:="*")>  _
        Function close_waybill_vd(ByVal request As LANTADEX.API.wsWayBills.close_waybill_vdRequest) As LANTADEX.API.wsWayBills.close_waybill_vdResponse
        
        ''' <summary>
        ''' This is the Task-based twin of close_waybill_vd. Unlike send_waybil_vd, its Action keeps
        ''' the double "l".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/close_waybill_vd", ReplyAction:="*")>  _
        Function close_waybill_vdAsync(ByVal request As LANTADEX.API.wsWayBills.close_waybill_vdRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybill_vdResponse)
        
        ''' <summary>
        ''' ref_waybill has its own Action, distinct from ref_waybill_vd. Each takes its own request
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ref_waybill", ReplyAction:="*")>  _
        Function ref_waybill(ByVal request As LANTADEX.API.wsWayBills.ref_waybillRequest) As LANTADEX.API.wsWayBills.ref_waybillResponse
        
        ''' <summary>
        ''' This is the awaited form of ref_waybill, with the same Action and types as the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ref_waybill", ReplyAction:="*")>  _
        Function ref_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.ref_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.ref_waybillResponse)
        
        ''' <summary>
        ''' The Action is ref_waybill_vd, spelled with the double "l" as in close_waybill_vd. Only
        ''' send_waybil_vd drops a letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ref_waybill_vd", ReplyAction:="*")>  _
        Function ref_waybill_vd(ByVal request As LANTADEX.API.wsWayBills.ref_waybill_vdRequest) As LANTADEX.API.wsWayBills.ref_waybill_vdResponse
        
        ''' <summary>
        ''' This is the Task-based twin of ref_waybill_vd. It completes with a
        ''' ref_waybill_vdResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ref_waybill_vd", ReplyAction:="*")>  _
        Function ref_waybill_vdAsync(ByVal request As LANTADEX.API.wsWayBills.ref_waybill_vdRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.ref_waybill_vdResponse)
        
        ''' <summary>
        ''' Deletion of a waybill uses the Action del_waybill. Templates, bar codes and car numbers
        ''' use the longer "delete_" prefix, so the prefix cannot be derived from the other
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/del_waybill", ReplyAction:="*")>  _
        Function del_waybill(ByVal request As LANTADEX.API.wsWayBills.del_waybillRequest) As LANTADEX.API.wsWayBills.del_waybillResponse
        
        ''' <summary>
        ''' The awaited twin keeps the short del_waybill Action. Both copies must read the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/del_waybill", ReplyAction:="*")>  _
        Function del_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.del_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.del_waybillResponse)
        
        ''' <summary>
        ''' confirm_waybill and reject_waybill are separate Actions with separate request types, so
        ''' choosing between them is a choice of method, not a flag in one request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/confirm_waybill", ReplyAction:="*")>  _
        Function confirm_waybill(ByVal request As LANTADEX.API.wsWayBills.confirm_waybillRequest) As LANTADEX.API.wsWayBills.confirm_waybillResponse
        
        ''' <summary>
        ''' This is the awaited form of confirm_waybill, identical on the wire to the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/confirm_waybill", ReplyAction:="*")>  _
        Function confirm_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.confirm_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.confirm_waybillResponse)
        
        ''' <summary>
        ''' reject_waybill has its own Action and its own reject_waybillRequest wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/reject_waybill", ReplyAction:="*")>  _
        Function reject_waybill(ByVal request As LANTADEX.API.wsWayBills.reject_waybillRequest) As LANTADEX.API.wsWayBills.reject_waybillResponse
        
        ''' <summary>
        ''' This is the Task-based twin of reject_waybill. Errors surface when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/reject_waybill", ReplyAction:="*")>  _
        Function reject_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.reject_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.reject_waybillResponse)
        
        ''' <summary>
        ''' The transporter operations are distinct from save_waybill, send_waybill and
        ''' close_waybill, each with its own Action and message types. Code that handles both sides
        ''' must call the matching set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_waybill_transporter", ReplyAction:="*")>  _
        Function save_waybill_transporter(ByVal request As LANTADEX.API.wsWayBills.save_waybill_transporterRequest) As LANTADEX.API.wsWayBills.save_waybill_transporterResponse
        
        ''' <summary>
        ''' This is the awaited form of save_waybill_transporter, sharing its Action and message
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_waybill_transporter", ReplyAction:="*")>  _
        Function save_waybill_transporterAsync(ByVal request As LANTADEX.API.wsWayBills.save_waybill_transporterRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybill_transporterResponse)
        
        ''' <summary>
        ''' send_waybill_transporter is distinct from send_waybill. Each has its own Action and
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/send_waybill_transporter", ReplyAction:="*")>  _
        Function send_waybill_transporter(ByVal request As LANTADEX.API.wsWayBills.send_waybill_transporterRequest) As LANTADEX.API.wsWayBills.send_waybill_transporterResponse
        
        ''' <summary>
        ''' This is the Task-based twin of send_waybill_transporter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/send_waybill_transporter", ReplyAction:="*")>  _
        Function send_waybill_transporterAsync(ByVal request As LANTADEX.API.wsWayBills.send_waybill_transporterRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.send_waybill_transporterResponse)
        
        ''' <summary>
        ''' close_waybill_transporter has its own Action, separate from close_waybill and
        ''' close_waybill_vd. It takes close_waybill_transporterRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/close_waybill_transporter", ReplyAction:="*")>  _
        Function close_waybill_transporter(ByVal request As LANTADEX.API.wsWayBills.close_waybill_transporterRequest) As LANTADEX.API.wsWayBills.close_waybill_transporterResponse
        
        ''' <summary>
        ''' This is the awaited form of close_waybill_transporter, yielding a
        ''' close_waybill_transporterResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/close_waybill_transporter", ReplyAction:="*")>  _
        Function close_waybill_transporterAsync(ByVal request As LANTADEX.API.wsWayBills.close_waybill_transporterRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.close_waybill_transporterResponse)
        
        ''' <summary>
        ''' Invoice saving is declared on this waybill contract. It therefore goes through the same
        ''' endpoint configuration as the waybill operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_invoice", ReplyAction:="*")>  _
        Function save_invoice(ByVal request As LANTADEX.API.wsWayBills.save_invoiceRequest) As LANTADEX.API.wsWayBills.save_invoiceResponse
        
        ''' <summary>
        ''' This is the Task-based twin of save_invoice. Because it lives on the same interface, it
        ''' uses the same channel and binding as the waybill calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_invoice", ReplyAction:="*")>  _
        Function save_invoiceAsync(ByVal request As LANTADEX.API.wsWayBills.save_invoiceRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_invoiceResponse)
        
        ''' <summary>
        ''' The four template operations spell "tamplate" in their Actions. The server matches these
        ''' strings exactly, so the spelling must be kept in every Action and method name of the
        ''' group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_waybill_tamplate", ReplyAction:="*")>  _
        Function save_waybill_tamplate(ByVal request As LANTADEX.API.wsWayBills.save_waybill_tamplateRequest) As LANTADEX.API.wsWayBills.save_waybill_tamplateResponse
        
        ''' <summary>
        ''' The awaited twin of save_waybill_tamplate must carry the same misspelled Action, so that
        ''' the pair stays one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_waybill_tamplate", ReplyAction:="*")>  _
        Function save_waybill_tamplateAsync(ByVal request As LANTADEX.API.wsWayBills.save_waybill_tamplateRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_waybill_tamplateResponse)
        
        ''' <summary>
        ''' The plural Action get_waybill_tamplates keeps the "tamplate" spelling. It is a different
        ''' operation from the singular get_waybill_tamplate further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_tamplates", ReplyAction:="*")>  _
        Function get_waybill_tamplates(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest) As LANTADEX.API.wsWayBills.get_waybill_tamplatesResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_waybill_tamplates, sending the same message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_tamplates", ReplyAction:="*")>  _
        Function get_waybill_tamplatesAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_tamplatesResponse)
        
        ''' <summary>
        ''' The Action is get_c_waybill, exactly as written. It has its own request and response
        ''' types, separate from get_waybill.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_c_waybill", ReplyAction:="*")>  _
        Function get_c_waybill(ByVal request As LANTADEX.API.wsWayBills.get_c_waybillRequest) As LANTADEX.API.wsWayBills.get_c_waybillResponse
        
        ''' <summary>
        ''' This is the awaited form of get_c_waybill, sharing its Action and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_c_waybill", ReplyAction:="*")>  _
        Function get_c_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.get_c_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_c_waybillResponse)
        
        ''' <summary>
        ''' Singular get_waybill_tamplate and plural get_waybill_tamplates are different operations
        ''' with different Actions and message types. Neither can stand in for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_tamplate", ReplyAction:="*")>  _
        Function get_waybill_tamplate(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplateRequest) As LANTADEX.API.wsWayBills.get_waybill_tamplateResponse
        
        ''' <summary>
        ''' This is the Task-based twin of the singular get_waybill_tamplate. Its Action lacks the
        ''' trailing "s" that the plural operation has.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_tamplate", ReplyAction:="*")>  _
        Function get_waybill_tamplateAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_tamplateRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_tamplateResponse)
        
        ''' <summary>
        ''' delete_waybill_tamplate keeps both the long "delete_" prefix and the "tamplate"
        ''' spelling. Neither can be normalised without the server failing to dispatch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/delete_waybill_tamplate", ReplyAction:="*")>  _
        Function delete_waybill_tamplate(ByVal request As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest) As LANTADEX.API.wsWayBills.delete_waybill_tamplateResponse
        
        ''' <summary>
        ''' This is the awaited form of delete_waybill_tamplate, with the same Action and message
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/delete_waybill_tamplate", ReplyAction:="*")>  _
        Function delete_waybill_tamplateAsync(ByVal request As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_waybill_tamplateResponse)
        
        ''' <summary>
        ''' save_bar_code, delete_bar_code and get_bar_codes form a group of three Actions. Each
        ''' takes its own request type, and the get form is the plural "codes".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_bar_code", ReplyAction:="*")>  _
        Function save_bar_code(ByVal request As LANTADEX.API.wsWayBills.save_bar_codeRequest) As LANTADEX.API.wsWayBills.save_bar_codeResponse
        
        ''' <summary>
        ''' This is the Task-based twin of save_bar_code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_bar_code", ReplyAction:="*")>  _
        Function save_bar_codeAsync(ByVal request As LANTADEX.API.wsWayBills.save_bar_codeRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_bar_codeResponse)
        
        ''' <summary>
        ''' delete_bar_code uses the "delete_" prefix, unlike del_waybill. Its Action must be
        ''' written out in full.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/delete_bar_code", ReplyAction:="*")>  _
        Function delete_bar_code(ByVal request As LANTADEX.API.wsWayBills.delete_bar_codeRequest) As LANTADEX.API.wsWayBills.delete_bar_codeResponse
        
        ''' <summary>
        ''' This is the awaited form of delete_bar_code, sharing its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/delete_bar_code", ReplyAction:="*")>  _
        Function delete_bar_codeAsync(ByVal request As LANTADEX.API.wsWayBills.delete_bar_codeRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_bar_codeResponse)
        
        ''' <summary>
        ''' The plural Action get_bar_codes is distinct from the singular save and delete Actions in
        ''' its group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_bar_codes", ReplyAction:="*")>  _
        Function get_bar_codes(ByVal request As LANTADEX.API.wsWayBills.get_bar_codesRequest) As LANTADEX.API.wsWayBills.get_bar_codesResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_bar_codes, completing with a get_bar_codesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_bar_codes", ReplyAction:="*")>  _
        Function get_bar_codesAsync(ByVal request As LANTADEX.API.wsWayBills.get_bar_codesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_bar_codesResponse)
        
        ''' <summary>
        ''' The car number operations use the plural "car_numbers" in all three Actions: save,
        ''' delete and get.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_car_numbers", ReplyAction:="*")>  _
        Function save_car_numbers(ByVal request As LANTADEX.API.wsWayBills.save_car_numbersRequest) As LANTADEX.API.wsWayBills.save_car_numbersResponse
        
        ''' <summary>
        ''' This is the awaited form of save_car_numbers, identical on the wire to the blocking
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/save_car_numbers", ReplyAction:="*")>  _
        Function save_car_numbersAsync(ByVal request As LANTADEX.API.wsWayBills.save_car_numbersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.save_car_numbersResponse)
        
        ''' <summary>
        ''' delete_car_numbers follows the "delete_" prefix of the bar code and template groups, not
        ''' the short "del_" form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/delete_car_numbers", ReplyAction:="*")>  _
        Function delete_car_numbers(ByVal request As LANTADEX.API.wsWayBills.delete_car_numbersRequest) As LANTADEX.API.wsWayBills.delete_car_numbersResponse
        
        ''' <summary>
        ''' This is the Task-based twin of delete_car_numbers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/delete_car_numbers", ReplyAction:="*")>  _
        Function delete_car_numbersAsync(ByVal request As LANTADEX.API.wsWayBills.delete_car_numbersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.delete_car_numbersResponse)
        
        ''' <summary>
        ''' get_car_numbers has its own Action and request wrapper. Its reply is
        ''' get_car_numbersResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_car_numbers", ReplyAction:="*")>  _
        Function get_car_numbers(ByVal request As LANTADEX.API.wsWayBills.get_car_numbersRequest) As LANTADEX.API.wsWayBills.get_car_numbersResponse
        
        ''' <summary>
        ''' This is the awaited form of get_car_numbers, sharing its Action and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_car_numbers", ReplyAction:="*")>  _
        Function get_car_numbersAsync(ByVal request As LANTADEX.API.wsWayBills.get_car_numbersRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_car_numbersResponse)
        
        ''' <summary>
        ''' The lookup operations from here to is_vat_payer_tin each carry their own Action and
        ''' request type. A lookup keyed one way cannot be sent through the operation keyed another
        ''' way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_name_from_tin", ReplyAction:="*")>  _
        Function get_name_from_tin(ByVal request As LANTADEX.API.wsWayBills.get_name_from_tinRequest) As LANTADEX.API.wsWayBills.get_name_from_tinResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_name_from_tin. The same get_name_from_tinRequest
        ''' object serves both forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_name_from_tin", ReplyAction:="*")>  _
        Function get_name_from_tinAsync(ByVal request As LANTADEX.API.wsWayBills.get_name_from_tinRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_name_from_tinResponse)
        
        ''' <summary>
        ''' get_error_codes is an operation of its own, with its own Action. Its response type is
        ''' separate from every other lookup on the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_error_codes", ReplyAction:="*")>  _
        Function get_error_codes(ByVal request As LANTADEX.API.wsWayBills.get_error_codesRequest) As LANTADEX.API.wsWayBills.get_error_codesResponse
        
        ''' <summary>
        ''' This is the awaited form of get_error_codes, sending the identical SOAP message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_error_codes", ReplyAction:="*")>  _
        Function get_error_codesAsync(ByVal request As LANTADEX.API.wsWayBills.get_error_codesRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_error_codesResponse)
        
        ''' <summary>
        ''' get_tin_from_un_id and get_payer_type_from_un_id take the same kind of key but are
        ''' separate Actions with separate request types. Building one request does not let it be
        ''' sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_tin_from_un_id", ReplyAction:="*")>  _
        Function get_tin_from_un_id(ByVal request As LANTADEX.API.wsWayBills.get_tin_from_un_idRequest) As LANTADEX.API.wsWayBills.get_tin_from_un_idResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_tin_from_un_id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_tin_from_un_id", ReplyAction:="*")>  _
        Function get_tin_from_un_idAsync(ByVal request As LANTADEX.API.wsWayBills.get_tin_from_un_idRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_tin_from_un_idResponse)
        
        ''' <summary>
        ''' The Action is get_payer_type_from_un_id, written out in full. It shares only a suffix
        ''' with get_tin_from_un_id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_payer_type_from_un_id", ReplyAction:="*")>  _
        Function get_payer_type_from_un_id(ByVal request As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest) As LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponse
        
        ''' <summary>
        ''' This is the awaited form of get_payer_type_from_un_id. It yields a
        ''' get_payer_type_from_un_idResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_payer_type_from_un_id", ReplyAction:="*")>  _
        Function get_payer_type_from_un_idAsync(ByVal request As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponse)
        
        ''' <summary>
        ''' is_vat_payer and is_vat_payer_tin are separate operations. Which one is reached depends
        ''' only on the method called, not on the values in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/is_vat_payer", ReplyAction:="*")>  _
        Function is_vat_payer(ByVal request As LANTADEX.API.wsWayBills.is_vat_payerRequest) As LANTADEX.API.wsWayBills.is_vat_payerResponse
        
        ''' <summary>
        ''' This is the Task-based twin of is_vat_payer, sharing its Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/is_vat_payer", ReplyAction:="*")>  _
        Function is_vat_payerAsync(ByVal request As LANTADEX.API.wsWayBills.is_vat_payerRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.is_vat_payerResponse)
        
        ''' <summary>
        ''' is_vat_payer_tin has its own Action and its own is_vat_payer_tinRequest type, separate
        ''' from is_vat_payer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/is_vat_payer_tin", ReplyAction:="*")>  _
        Function is_vat_payer_tin(ByVal request As LANTADEX.API.wsWayBills.is_vat_payer_tinRequest) As LANTADEX.API.wsWayBills.is_vat_payer_tinResponse
        
        ''' <summary>
        ''' This is the awaited form of is_vat_payer_tin. A fault surfaces at the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/is_vat_payer_tin", ReplyAction:="*")>  _
        Function is_vat_payer_tinAsync(ByVal request As LANTADEX.API.wsWayBills.is_vat_payer_tinRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.is_vat_payer_tinResponse)
        
        ''' <summary>
        ''' The plural and singular adjusted-waybill operations are distinct, each with its own
        ''' Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_adjusted_waybills", ReplyAction:="*")>  _
        Function get_adjusted_waybills(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest) As LANTADEX.API.wsWayBills.get_adjusted_waybillsResponse
        
        ''' <summary>
        ''' This is the Task-based twin of the plural get_adjusted_waybills.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_adjusted_waybills", ReplyAction:="*")>  _
        Function get_adjusted_waybillsAsync(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_adjusted_waybillsResponse)
        
        ''' <summary>
        ''' The singular Action get_adjusted_waybill differs from the plural one only by the
        ''' trailing "s". A slip in that letter reaches the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_adjusted_waybill", ReplyAction:="*")>  _
        Function get_adjusted_waybill(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillRequest) As LANTADEX.API.wsWayBills.get_adjusted_waybillResponse
        
        ''' <summary>
        ''' This is the awaited form of get_adjusted_waybill, with the same Action and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_adjusted_waybill", ReplyAction:="*")>  _
        Function get_adjusted_waybillAsync(ByVal request As LANTADEX.API.wsWayBills.get_adjusted_waybillRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_adjusted_waybillResponse)
        
        ''' <summary>
        ''' The printout arrives inside the response object, like every other result on this
        ''' contract. The method itself returns only the response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_print_pdf", ReplyAction:="*")>  _
        Function get_print_pdf(ByVal request As LANTADEX.API.wsWayBills.get_print_pdfRequest) As LANTADEX.API.wsWayBills.get_print_pdfResponse
        
        ''' <summary>
        ''' This is the Task-based twin of get_print_pdf. The printout is read from the
        ''' get_print_pdfResponse that the Task yields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_print_pdf", ReplyAction:="*")>  _
        Function get_print_pdfAsync(ByVal request As LANTADEX.API.wsWayBills.get_print_pdfRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_print_pdfResponse)
        
        ''' <summary>
        ''' get_waybill_goods_list spells "waybill" with two "l" characters. Its buyer counterpart
        ''' below spells it differently, and the two are separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_goods_list", ReplyAction:="*")>  _
        Function get_waybill_goods_list(ByVal request As LANTADEX.API.wsWayBills.get_waybill_goods_listRequest) As LANTADEX.API.wsWayBills.get_waybill_goods_listResponse
        
        ''' <summary>
        ''' This is the awaited form of get_waybill_goods_list, sharing its Action and message
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_waybill_goods_list", ReplyAction:="*")>  _
        Function get_waybill_goods_listAsync(ByVal request As LANTADEX.API.wsWayBills.get_waybill_goods_listRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_waybill_goods_listResponse)
        
        ''' <summary>
        ''' This Action has three "l" characters in "waybilll", unlike get_waybill_goods_list above.
        ''' Matching is exact, so the string must stay as written for the buyer goods list to
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_buyer_waybilll_goods_list", ReplyAction:="*")>  _
        Function get_buyer_waybilll_goods_list(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest) As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponse
        
        ''' <summary>
        ''' The awaited twin repeats the triple-l Action "get_buyer_waybilll_goods_list". Both
        ''' copies must stay identical so that WCF keeps them as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/get_buyer_waybilll_goods_list", ReplyAction:="*")>  _
        Function get_buyer_waybilll_goods_listAsync(ByVal request As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequest) As System.Threading.Tasks.Task(Of LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponse)
        
    End Interface
    
End Namespace
