Option Strict On
Option Explicit On


Namespace wsWayBills
    
    ''' <summary>
    ''' The namespace and the member names together make up the element names on the wire. Changing
    ''' either here while the service keeps the old names means it receives elements it does not
    ''' recognise. DebuggerStepThrough makes the debugger step over these constructors, and
    ''' EditorBrowsable Advanced can hide the type from IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybillsRequestBody
        
        ''' <summary>
        ''' Order fixes where each element sits in the XML body, written from 0 to 18. Renumbering
        ''' or inserting a member moves every later element, and a service that expects a fixed
        ''' sequence may reject the request. With EmitDefaultValue false, a string left as Nothing
        ''' is dropped from the body entirely rather than sent as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        ''' <summary>
        ''' sp is written at Order 1, directly after su. In most request bodies in this namespace su
        ''' and sp hold Orders 0 and 1. create_service_userRequestBody and
        ''' update_service_userRequestBody instead put them at Orders 4 and 5, after their four
        ''' other strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' itypes starts a run of four strings, at Orders 2 through 5. Every Order value here is
        ''' distinct, so each element's position is fixed. If two members ever shared an Order, the
        ''' serializer would sort them alphabetically. For example, giving statuses and car_number
        ''' both Order 4 would send car_number first and statuses after it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        ''' <summary>
        ''' When buyer_tin is Nothing the element is absent, so the service gets no buyer_tin at all
        ''' rather than an empty one. The buyer-side classes put seller_tin in this same slot, Order
        ''' 3.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public buyer_tin As String
        
        ''' <summary>
        ''' statuses is the fifth constructor parameter, matching its Order of 4. The parameter list
        ''' and the Order values run in step through the whole class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        ''' <summary>
        ''' The name car_number also appears in save_waybill_transporterRequestBody,
        ''' save_car_numbersRequestBody and delete_car_numbersRequestBody, at different Orders in
        ''' each. Here it is a plain string that nothing trims, normalises or checks.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
        ''' <summary>
        ''' This member has no EmitDefaultValue false, so a date left as Nothing is still written,
        ''' as an element marked xsi:nil. Every unset date filter therefore appears in the request.
        ''' A set value is written as xs:dateTime, and its Kind decides the zone suffix: Utc gets Z,
        ''' Local gets the machine's offset, and Unspecified gets none.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public begin_date_s As System.Nullable(Of Date)
        
        ''' <summary>
        ''' begin_date_s and begin_date_e are independent members. Nothing here checks that one is
        ''' earlier than the other, and either can be Nothing on its own. In that case the body
        ''' carries one dated element next to one nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public begin_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Orders 8 and 9 hold the create_date pair. Like every date pair in this class, both
        ''' values pass through unchanged, including their DateTimeKind. A Utc value and a Local
        ''' value set side by side are therefore written with different zone suffixes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public create_date_s As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A value that carries only a date part has a time of 00:00:00, and it is written that
        ''' way. Whether that day counts as included is decided by how the service compares the
        ''' values, not by anything in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public create_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' driver_tin sits at Order 10, between the create and delivery date pairs. As a string
        ''' with EmitDefaultValue false it can vanish from the body entirely, while its date
        ''' neighbours still appear as nil elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public driver_tin As String
        
        ''' <summary>
        ''' Orders 11 and 12 hold the delivery_date pair. As with the other pairs, an unset end is
        ''' sent as nil rather than left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public delivery_date_s As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Date.MinValue is not treated as unset. A Nullable that holds it has a value, so it is
        ''' written as the minimum DateTime rather than as nil. Only assigning Nothing leaves this
        ''' filter open.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public delivery_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Like the dates, an unset amount is sent as a nil element rather than left out. A value
        ''' of 0 is sent as 0, so zero and unset stay distinct on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public full_amount As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' waybill_number is a string filter at Order 14. The same member name is the lookup key of
        ''' get_waybill_by_numberRequestBody, and it comes back as the second value of
        ''' send_waybill_transporterResponseBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public waybill_number As String
        
        ''' <summary>
        ''' The close_date pair sits at Orders 15 and 16, after full_amount and waybill_number
        ''' rather than next to the other date pairs. Wire position follows the Order values, not
        ''' how members group by meaning.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public close_date_s As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Like the other end dates, close_date_e is written even when unset, as a nil element at
        ''' Order 16 just before s_user_ids.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public close_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' itypes, statuses and s_user_ids each travel as one string. Nothing here splits, joins or
        ''' validates their content, so any list inside them must already be formatted by the
        ''' caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public s_user_ids As String
        
        ''' <summary>
        ''' comment is the last member of this class, at Order 18. get_waybills_exRequestBody adds
        ''' is_confirmed after it at Order 19, so the two classes line up on every position before
        ''' that.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public comment As String
        
        ''' <summary>
        ''' Leaves every field Nothing. Serialising it unchanged sends no string elements, but it
        ''' does send nine nil elements: one for each of the eight dates and one for full_amount.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are positional and many neighbours share a type. Swapping begin_date_s with
        ''' begin_date_e, or buyer_tin with car_number, still compiles and silently sends the wrong
        ''' filter; named arguments avoid this. Each field is assigned exactly as passed, with no
        ''' checks.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String)
            MyBase.New
            ' Each parameter has the same name as its field. Me. is what sends the value to the
            ' field. Without it, the line would assign the parameter to itself and leave the field
            ' Nothing.
            Me.su = su
            Me.sp = sp
            Me.itypes = itypes
            Me.buyer_tin = buyer_tin
            Me.statuses = statuses
            Me.car_number = car_number
            ' Nullable(Of Date) is a value type, so the field gets its own copy. Reassigning the
            ' caller's variable afterwards does not change what this body sends.
            Me.begin_date_s = begin_date_s
            Me.begin_date_e = begin_date_e
            Me.create_date_s = create_date_s
            Me.create_date_e = create_date_e
            Me.driver_tin = driver_tin
            Me.delivery_date_s = delivery_date_s
            Me.delivery_date_e = delivery_date_e
            ' The Decimal keeps its scale when it is written. For example, 10.50 goes out with two
            ' decimals and 10.5 with one, in invariant form with a dot separator whatever the
            ' client culture.
            Me.full_amount = full_amount
            Me.waybill_number = waybill_number
            Me.close_date_s = close_date_s
            Me.close_date_e = close_date_e
            Me.s_user_ids = s_user_ids
            ' The arguments run in the same order as the Order values, so the nineteenth argument,
            ' comment, lands at Order 18.
            Me.comment = comment
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same 19 members in the same order as get_waybillsRequestBody, except that
    ''' seller_tin replaces buyer_tin at Order 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_buyer_waybillsRequestBody
        
        ''' <summary>
        ''' Apart from seller_tin, each member here keeps the name, type, Order and EmitDefaultValue
        ''' of its match in get_waybillsRequestBody. The two classes inherit only from Object and
        ''' share no interface, so code that fills the shared filters has to be written against each
        ''' type separately.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        ''' <summary>
        ''' Apart from create_service_user and update_service_user, the request bodies in this
        ''' namespace that take both su and sp put sp at Order 1 as here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        ''' <summary>
        ''' This takes the same slot and order as buyer_tin in get_waybillsRequestBody, but under a
        ''' different element name. An instance of one class therefore cannot stand in for the
        ''' other, even though their shapes otherwise match.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public seller_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        ''' <summary>
        ''' car_number keeps Order 5 as in the seller-side class, so the service finds it at the
        ''' same position in both requests.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
        ''' <summary>
        ''' This member also lacks EmitDefaultValue false, so unset dates are written as nil here
        ''' too. A request built with the parameterless constructor therefore carries nil elements
        ''' at Orders 6, 7, 8, 9, 11, 12, 13, 15 and 16.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public begin_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public begin_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public create_date_s As System.Nullable(Of Date)
        
        ''' <summary>
        ''' With a Local Kind the written offset depends on the machine running the client. The same
        ''' wall-clock value sent from two time zones therefore names two different instants.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public create_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public driver_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public delivery_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public delivery_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' full_amount is a nullable Decimal at Order 13, written as xs:decimal. When set, it uses
        ''' a dot as the decimal separator regardless of the client's culture settings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public full_amount As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public waybill_number As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public close_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public close_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' chek_service_userResponseBody returns s_user_id as an Integer, but this filter is a
        ''' String. Under Option Strict On, an Integer cannot be assigned here without an explicit
        ''' conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public s_user_ids As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public comment As String
        
        ''' <summary>
        ''' Leaves every field Nothing, so the body sends only nil elements for the dates and
        ''' full_amount until fields are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This follows the same positional pattern as the seller-side constructor, except that the
        ''' fourth argument is seller_tin. Calling code moved between the two classes compiles
        ''' unchanged, yet the party it filters on changes with it.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.itypes = itypes
            ' This is the only assignment whose name differs from get_waybillsRequestBody's
            ' constructor. Every other line copies the same parameter into the same field.
            Me.seller_tin = seller_tin
            Me.statuses = statuses
            Me.car_number = car_number
            Me.begin_date_s = begin_date_s
            Me.begin_date_e = begin_date_e
            Me.create_date_s = create_date_s
            Me.create_date_e = create_date_e
            Me.driver_tin = driver_tin
            Me.delivery_date_s = delivery_date_s
            Me.delivery_date_e = delivery_date_e
            Me.full_amount = full_amount
            Me.waybill_number = waybill_number
            Me.close_date_s = close_date_s
            Me.close_date_e = close_date_e
            Me.s_user_ids = s_user_ids
            Me.comment = comment
        End Sub
    End Class
    
    ''' <summary>
    ''' This matches get_waybillsRequestBody through Order 18. is_confirmed is added last as Order
    ''' 19, so every earlier element keeps its position.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybills_exRequestBody
        
        ''' <summary>
        ''' Orders 0 to 18 repeat get_waybillsRequestBody exactly. Because the two are separate
        ''' types, an instance of one cannot be passed where the other is expected, and values have
        ''' to be copied member by member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        ''' <summary>
        ''' buyer_tin holds Order 3 here, as in the shorter seller-side request, so the filtered
        ''' party is the same for both calls.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public buyer_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
        ''' <summary>
        ''' The nil-on-unset rule still applies. A body with only is_confirmed set still carries nil
        ''' elements for all eight dates and for full_amount.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public begin_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public begin_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public create_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public create_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public driver_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public delivery_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public delivery_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public full_amount As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public waybill_number As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public close_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public close_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' s_user_ids stays a single string at Order 17 in the _ex request as well. Adding
        ''' is_confirmed at Order 19 did not move it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public s_user_ids As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public comment As String
        
        ''' <summary>
        ''' Like the dates, this is nullable without EmitDefaultValue false, so an unset value is
        ''' sent as a nil element. Nothing here limits which integers are accepted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public is_confirmed As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Leaves every field Nothing, so is_confirmed, the dates and full_amount go out as nil
        ''' elements until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the field order, with is_confirmed last. Swapped arguments of the same
        ''' type still compile here, as in the shorter class.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer))
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.itypes = itypes
            Me.buyer_tin = buyer_tin
            Me.statuses = statuses
            Me.car_number = car_number
            Me.begin_date_s = begin_date_s
            Me.begin_date_e = begin_date_e
            Me.create_date_s = create_date_s
            Me.create_date_e = create_date_e
            Me.driver_tin = driver_tin
            Me.delivery_date_s = delivery_date_s
            Me.delivery_date_e = delivery_date_e
            Me.full_amount = full_amount
            Me.waybill_number = waybill_number
            Me.close_date_s = close_date_s
            Me.close_date_e = close_date_e
            Me.s_user_ids = s_user_ids
            Me.comment = comment
            ' is_confirmed is copied last. The parameter is not Optional, so every call through
            ' this overload has to pass a value for it, even if that value is Nothing.
            Me.is_confirmed = is_confirmed
        End Sub
    End Class
    
    ''' <summary>
    ''' This matches get_buyer_waybillsRequestBody through Order 18, with seller_tin at Order 3, and
    ''' adds is_confirmed last at Order 19.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_buyer_waybills_exRequestBody
        
        ''' <summary>
        ''' This class shares no code with get_buyer_waybillsRequestBody; it repeats the same member
        ''' list. A change to one filter's Order or EmitDefaultValue therefore has to be made in
        ''' both classes to keep the two requests lined up.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        ''' <summary>
        ''' This occupies Order 3, where the seller-side classes put buyer_tin. The element name
        ''' alone tells the service which party the filter applies to.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public seller_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
        ''' <summary>
        ''' The begin_date pair keeps Orders 6 and 7 here too, so it sits in the same position
        ''' across all four filter bodies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public begin_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public begin_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public create_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public create_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public driver_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public delivery_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public delivery_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public full_amount As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public waybill_number As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public close_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public close_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public s_user_ids As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public comment As String
        
        ''' <summary>
        ''' is_confirmed is appended after comment at Order 19 and is sent as nil when unset,
        ''' matching the other nullable members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public is_confirmed As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' All twenty fields start as Nothing. The ten nullable members, which are the eight dates,
        ''' full_amount and is_confirmed, go out as nil. The ten string members are omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the field order, with is_confirmed last, and seller_tin takes the
        ''' fourth position. Passing a buyer-side value there compiles but filters on the wrong
        ''' party.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer))
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.itypes = itypes
            ' seller_tin takes the fourth argument, the slot that holds buyer_tin in
            ' get_waybills_exRequestBody's constructor.
            Me.seller_tin = seller_tin
            Me.statuses = statuses
            Me.car_number = car_number
            Me.begin_date_s = begin_date_s
            Me.begin_date_e = begin_date_e
            Me.create_date_s = create_date_s
            Me.create_date_e = create_date_e
            Me.driver_tin = driver_tin
            Me.delivery_date_s = delivery_date_s
            Me.delivery_date_e = delivery_date_e
            Me.full_amount = full_amount
            Me.waybill_number = waybill_number
            Me.close_date_s = close_date_s
            Me.close_date_e = close_date_e
            Me.s_user_ids = s_user_ids
            Me.comment = comment
            Me.is_confirmed = is_confirmed
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request envelope for what_is_my_ip. IsWrapped false adds no wrapper element
    ''' around the body members. The Body member's own element, named by its MessageBodyMember
    ''' attribute, is therefore the only element placed in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class what_is_my_ipRequest
        
        ''' <summary>
        ''' The Name and Namespace here fix the operation element the service receives. The field is
        ''' Nothing until it is assigned, since the class has no constructor that fills it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="what_is_my_ip", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.what_is_my_ipRequestBody
    End Class
    
    ''' <summary>
    ''' This contract has no members, so it serialises as an empty element. The operation sends no
    ''' arguments at all, not even su and sp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class what_is_my_ipRequestBody
    End Class
    
    ''' <summary>
    ''' This is the response envelope read back from the service. Its single body member has to
    ''' match the element the service returns, which carries the Response suffix, or the reply
    ''' cannot be mapped onto Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class what_is_my_ipResponse
        
        ''' <summary>
        ''' The what_is_my_ipResponse element is read into this field. The value itself sits one
        ''' level down, in the body's result member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="what_is_my_ipResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.what_is_my_ipResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class what_is_my_ipResponseBody
        
        ''' <summary>
        ''' The answer arrives as plain text. The member is a String with EmitDefaultValue false, so
        ''' a reply without this element leaves it Nothing. Callers see Nothing rather than an empty
        ''' text in that case.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public what_is_my_ipResult As String
    End Class
    
    ''' <summary>
    ''' This carries get_server_time, another call with no inputs. Like what_is_my_ip's, its body
    ''' type declares no members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_server_timeRequest
        
        ''' <summary>
        ''' Only the get_server_time element itself, in the contract namespace, is placed in the
        ''' SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_server_time", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_server_timeRequestBody
    End Class
    
    ''' <summary>
    ''' This empty contract sends nothing beyond the get_server_time element itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_server_timeRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_server_timeResponse
        
        ''' <summary>
        ''' The reply element name must be get_server_timeResponse in the same namespace for the
        ''' body to be filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_server_timeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_server_timeResponseBody
    End Class
    
    ''' <summary>
    ''' The time comes back as a String, not a Date, and nothing here parses it. Any conversion, and
    ''' the format and time zone it assumes, is left to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_server_timeResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_server_timeResult As String
    End Class
    
    ''' <summary>
    ''' This is the envelope for create_service_user. Its only member is Body, whose element name
    ''' comes from the attribute, not from the field name Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class create_service_userRequest
        
        ''' <summary>
        ''' With IsWrapped false, create_service_user is the top element of the SOAP body. The six
        ''' strings of the body type are written as its children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="create_service_user", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.create_service_userRequestBody
    End Class
    
    ''' <summary>
    ''' In this body and in update_service_userRequestBody, su and sp sit at Orders 4 and 5, after
    ''' four other strings, instead of 0 and 1 as in the waybill calls. Code that fills bodies by
    ''' position cannot assume the usual layout here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class create_service_userRequestBody
        
        ''' <summary>
        ''' All six members are strings with EmitDefaultValue false, so any member left Nothing is
        ''' simply missing from the request. Nothing in this class marks a member as required.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public user_name As String
        
        ''' <summary>
        ''' user_password is placed into the body exactly as assigned. Nothing in this class
        ''' transforms or checks it before the serializer writes it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public user_password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ip As String
        
        ''' <summary>
        ''' name sits at Order 3, just before su. get_tin_from_un_idResponseBody returns a member
        ''' with the same name, name, at Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public name As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public sp As String
    End Class
    
    ''' <summary>
    ''' This is the reply envelope for create_service_user. It carries a single Boolean, with no
    ''' message or code beside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class create_service_userResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="create_service_userResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.create_service_userResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class create_service_userResponseBody
        
        ''' <summary>
        ''' create_service_userResult is a plain Boolean without EmitDefaultValue false. On reading,
        ''' a reply that lacks the element leaves the field at False, so a missing answer and a
        ''' negative answer look the same.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public create_service_userResult As Boolean
    End Class
    
    ''' <summary>
    ''' update_service_user takes the same six strings as create_service_user, in the same Orders.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class update_service_userRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="update_service_user", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.update_service_userRequestBody
    End Class
    
    ''' <summary>
    ''' Member for member this matches create_service_userRequestBody, but it is a distinct type. It
    ''' is written under the update_service_user element, and one type cannot be passed as the
    ''' other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class update_service_userRequestBody
        
        ''' <summary>
        ''' As in create_service_user, a member left Nothing is not sent. How the service treats an
        ''' absent member is decided on the service side, not here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public user_name As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public user_password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ip As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public name As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class update_service_userResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="update_service_userResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.update_service_userResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class update_service_userResponseBody
        
        ''' <summary>
        ''' A False here may be an explicit False or the result of a reply without this element,
        ''' because an unfilled Boolean field keeps its default of False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public update_service_userResult As Boolean
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_service_users. Its body is the only request body here that
    ''' carries user_name and user_password without any other members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_service_usersRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_service_users", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_service_usersRequestBody
    End Class
    
    ''' <summary>
    ''' This body takes only user_name and user_password, at Orders 0 and 1. Unlike most calls here,
    ''' it has no su or sp member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_service_usersRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public user_name As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public user_password As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_service_usersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_service_usersResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_service_usersResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_service_usersResponseBody
        
        ''' <summary>
        ''' The list comes back as one LINQ to XML element. Nothing here maps it to typed records,
        ''' so callers walk its children by name. The field is Nothing when the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_service_usersResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for chek_service_user. Its reply is the only one here that returns
    ''' three separate typed values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class chek_service_userRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="chek_service_user", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.chek_service_userRequestBody
    End Class
    
    ''' <summary>
    ''' This body sends just su and sp, the two strings that most other request bodies here also
    ''' carry first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class chek_service_userRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class chek_service_userResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="chek_service_userResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.chek_service_userResponseBody
    End Class
    
    ''' <summary>
    ''' Three values come back side by side: a Boolean outcome and two Integers. Each is read by its
    ''' Order, 0 to 2. With the serializer's usual order-sensitive reading, an element out of place
    ''' may be skipped and its field left at the default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class chek_service_userResponseBody
        
        ''' <summary>
        ''' If the reply lacks this element, chek_service_userResult reads as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public chek_service_userResult As Boolean
        
        ''' <summary>
        ''' un_id has the same name and type as the un_id inputs of get_tin_from_un_idRequestBody,
        ''' get_payer_type_from_un_idRequestBody and is_vat_payerRequestBody. If the reply omits it
        ''' the field stays 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public un_id As Integer
        
        ''' <summary>
        ''' s_user_id is an Integer here, while the s_user_ids filter in the four list requests is a
        ''' String. With Option Strict On, moving a value from here to there needs an explicit
        ''' conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public s_user_id As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_akciz_codes. Its body is one of the few lookups that adds a
    ''' free-text member after su and sp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_akciz_codesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_akciz_codes", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_akciz_codesRequestBody
    End Class
    
    ''' <summary>
    ''' This body adds s_text at Order 2, after the usual su and sp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_akciz_codesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' When s_text is Nothing the element is left out entirely, so the service receives only su
        ''' and sp. What the service returns in that case is decided by the service, not by this
        ''' class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public s_text As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_akciz_codesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_akciz_codesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_akciz_codesResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_akciz_codesResponseBody
        
        ''' <summary>
        ''' The codes come back as one XElement. Its structure is defined by the service and is not
        ''' checked or typed here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_akciz_codesResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybill_types, the first of four list calls whose request
    ''' bodies hold only su and sp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_typesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_types", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_typesRequestBody
    End Class
    
    ''' <summary>
    ''' This body has no filter member, so a request can differ from another only in su and sp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_typesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_typesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_typesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_typesResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_typesResponseBody
        
        ''' <summary>
        ''' The reply is an XElement. Turning it into names and codes is left to the caller, and the
        ''' field is Nothing if the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybill_typesResult As System.Xml.Linq.XElement
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_unitsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_units", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_unitsRequestBody
    End Class
    
    ''' <summary>
    ''' This has the same two-member layout as get_waybill_typesRequestBody. The two types differ
    ''' only in name and in the operation element they are sent under.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_unitsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_unitsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_unitsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_unitsResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_unitsResponseBody
        
        ''' <summary>
        ''' The reply shape matches the types call: one XElement, or Nothing if the element is
        ''' missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybill_unitsResult As System.Xml.Linq.XElement
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_trans_typesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_trans_types", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_trans_typesRequestBody
    End Class
    
    ''' <summary>
    ''' Only su and sp are sent here. This type is interchangeable in shape, but not in type, with
    ''' the other su and sp-only bodies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_trans_typesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_trans_typesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_trans_typesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_trans_typesResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_trans_typesResponseBody
        
        ''' <summary>
        ''' The reply is an XElement. The trans_id and trans_txt members of
        ''' save_waybill_transporterRequestBody are plain values, and nothing here links them to
        ''' entries in this list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_trans_typesResult As System.Xml.Linq.XElement
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_wood_typesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_wood_types", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_wood_typesRequestBody
    End Class
    
    ''' <summary>
    ''' This is the fourth su and sp-only lookup body. Its operation element is get_wood_types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_wood_typesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_wood_typesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_wood_typesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_wood_typesResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_wood_typesResponseBody
        
        ''' <summary>
        ''' The reply is returned as a raw XElement and is Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_wood_typesResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for save_waybill. Its body is one of two here that send an XElement as
    ''' input; save_waybill_tamplateRequestBody is the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This body carries the document to save as an XElement at Order 2. The element is embedded as
    ''' XML, not as a string, so its markup is not escaped into text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' With EmitDefaultValue false, a waybill that is Nothing is dropped from the body, and the
        ''' request goes out with su and sp alone. The XElement's own name and namespace travel with
        ''' it unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public waybill As System.Xml.Linq.XElement
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_waybillResponseBody
        
        ''' <summary>
        ''' The result of the save is XML, not a number or a Boolean, so the outcome has to be read
        ''' from inside the returned element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public save_waybillResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybill. Its body is the first of the su, sp and waybill_id
    ''' bodies shown here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This body looks a document up by an Integer waybill_id at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' waybill_id is an Integer without EmitDefaultValue false, so it is written on every send.
        ''' An instance whose waybill_id was never assigned sends 0 rather than leaving the element
        ''' out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybillResponseBody
        
        ''' <summary>
        ''' The document comes back as an XElement, or Nothing if the reply lacks the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybillResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybill_by_number. Only the type of its key member separates it
    ''' from get_waybill.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_by_numberRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_by_number", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_by_numberRequestBody
    End Class
    
    ''' <summary>
    ''' This has the same lookup shape as get_waybillRequestBody, but the key is a String
    ''' waybill_number. Unlike waybill_id, it is omitted when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_by_numberRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public waybill_number As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_by_numberResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_by_numberResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_by_numberResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_by_numberResponseBody
        
        ''' <summary>
        ''' The reply shape matches get_waybill: one XElement, or Nothing when absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybill_by_numberResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This wraps the 19-member filter body. The element name get_waybills is fixed here, not on
    ''' get_waybillsRequestBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybillsRequest
        
        ''' <summary>
        ''' Because IsWrapped is false, the get_waybills element sits directly in the SOAP body,
        ''' with the filters as its children in Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybills", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybillsRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybillsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybillsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybillsResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybillsResponseBody
        
        ''' <summary>
        ''' The list result arrives as one XElement and is not broken into typed records here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybillsResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This wraps get_buyer_waybillsRequestBody under the element get_buyer_waybills. Passing a
    ''' get_waybillsRequestBody here does not compile, because Body is typed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_buyer_waybillsRequest
        
        ''' <summary>
        ''' With IsWrapped false, the element name given here is the operation the service sees, so
        ''' this attribute is what separates this call from get_waybills on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_buyer_waybills", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_buyer_waybillsRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_buyer_waybillsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_buyer_waybillsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_buyer_waybillsResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_buyer_waybillsResponseBody
        
        ''' <summary>
        ''' The result has the same XElement form as get_waybills, under its own element name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_buyer_waybillsResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybills_ex. It pairs the 20-member seller-side body with the
    ''' get_waybills_ex operation element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybills_exRequest
        
        ''' <summary>
        ''' The body's is_confirmed element follows comment as the last child of get_waybills_ex.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybills_ex", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybills_exRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybills_exResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybills_exResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybills_exResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybills_exResponseBody
        
        ''' <summary>
        ''' get_waybills_exResult is read as an XElement. Whether its content differs from the
        ''' get_waybills reply is set by the service, not by this type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybills_exResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_buyer_waybills_ex, the buyer-side form that carries seller_tin
    ''' and is_confirmed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_buyer_waybills_exRequest
        
        ''' <summary>
        ''' The get_buyer_waybills_ex element name is the only thing, apart from the body's
        ''' seller_tin member, that separates this request from get_waybills_ex.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_buyer_waybills_ex", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_buyer_waybills_exRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_buyer_waybills_exResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_buyer_waybills_exResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_buyer_waybills_exResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_buyer_waybills_exResponseBody
        
        ''' <summary>
        ''' The reply is one XElement, or Nothing if the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_buyer_waybills_exResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_transporter_waybills. Its body type is named by the Body member
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_transporter_waybillsRequest
        
        ''' <summary>
        ''' The get_transporter_waybills element name and namespace here must match what the service
        ''' expects for this operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_transporter_waybills", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_transporter_waybillsRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_transporter_waybillsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_transporter_waybillsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_transporter_waybillsResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_transporter_waybillsResponseBody
        
        ''' <summary>
        ''' The result arrives as an XElement, in the same form as the other list calls.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_transporter_waybillsResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for send_waybill. Its body shares the su, sp and waybill_id shape used
    ''' by several other calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class send_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="send_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.send_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This has the same su, sp and waybill_id layout as the bodies of get_waybill, close_waybill,
    ''' ref_waybill, del_waybill, confirm_waybill, reject_waybill, get_adjusted_waybills and
    ''' get_print_pdf. Only the type, and with it the operation element, tells them apart, so
    ''' building the wrong body type sends a different action for the same id.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class send_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' The 0 default matters here. An unset waybill_id still reaches the service, as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class send_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="send_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.send_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class send_waybillResponseBody
        
        ''' <summary>
        ''' send_waybill answers with a String, while close_waybill and ref_waybill answer with an
        ''' Integer, so their results cannot be handled by one code path without a conversion. A
        ''' missing element leaves this field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public send_waybillResult As String
    End Class
    
    ''' <summary>
    ''' This is the envelope for send_waybil_vd. The element name is taken literally from the
    ''' attribute on Body, with the spelling as it stands.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class send_waybil_vdRequest
        
        ''' <summary>
        ''' Renaming the type does not change the wire name; only this Name value does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="send_waybil_vd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.send_waybil_vdRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class send_waybil_vdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="send_waybil_vdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.send_waybil_vdResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class send_waybil_vdResponseBody
        
        ''' <summary>
        ''' send_waybil_vdResult is a String result, like send_waybill's, and is Nothing when the
        ''' reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public send_waybil_vdResult As String
    End Class
    
    ''' <summary>
    ''' This is the envelope for close_waybill, which takes the shared su, sp and waybill_id body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class close_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="close_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.close_waybillRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class close_waybillRequestBody
        
        ''' <summary>
        ''' This has the same three members and Orders as get_waybillRequestBody. Only the type, and
        ''' so the element name close_waybill, differs.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class close_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="close_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.close_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class close_waybillResponseBody
        
        ''' <summary>
        ''' close_waybillResult is an Integer without EmitDefaultValue false. A reply missing it
        ''' reads as 0, so a 0 here does not by itself show that the service sent 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public close_waybillResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for close_waybill_vd. It answers with an Integer, as close_waybill
    ''' does.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class close_waybill_vdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="close_waybill_vd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.close_waybill_vdRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class close_waybill_vdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="close_waybill_vdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.close_waybill_vdResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class close_waybill_vdResponseBody
        
        ''' <summary>
        ''' The Integer result falls back to 0 if the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public close_waybill_vdResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for ref_waybill. It uses the shared su, sp and waybill_id request
    ''' shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ref_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ref_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.ref_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' waybill_id is written even when it is 0, because Integer members here have no
    ''' EmitDefaultValue false.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ref_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ref_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ref_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.ref_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ref_waybillResponseBody
        
        ''' <summary>
        ''' The result is an Integer and is not interpreted anywhere in this namespace.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public ref_waybillResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for ref_waybill_vd. It answers with an Integer, as ref_waybill does.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ref_waybill_vdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ref_waybill_vd", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.ref_waybill_vdRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ref_waybill_vdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ref_waybill_vdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.ref_waybill_vdResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ref_waybill_vdResponseBody
        
        ''' <summary>
        ''' An absent element leaves ref_waybill_vdResult at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public ref_waybill_vdResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for del_waybill. It uses the same three-member body as the other
    ''' waybill_id actions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class del_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="del_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.del_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This body matches close_waybillRequestBody member for member. Choosing between the two types
    ''' is what decides whether del_waybill or close_waybill is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class del_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class del_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="del_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.del_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class del_waybillResponseBody
        
        ''' <summary>
        ''' del_waybillResult is an Integer with the usual fallback to 0 when the element is
        ''' missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public del_waybillResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for confirm_waybill. Its reply is a Boolean rather than an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class confirm_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="confirm_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.confirm_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This body holds su, sp and waybill_id at Orders 0 to 2, the same as
    ''' reject_waybillRequestBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class confirm_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class confirm_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="confirm_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.confirm_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class confirm_waybillResponseBody
        
        ''' <summary>
        ''' A missing element reads as False, the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public confirm_waybillResult As Boolean
    End Class
    
    ''' <summary>
    ''' This is the envelope for reject_waybill. Its shape is symmetrical with confirm_waybill.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class reject_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="reject_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.reject_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This type differs from confirm_waybillRequestBody only in name, so the body type chosen
    ''' decides which of the two operations is called.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class reject_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class reject_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="reject_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.reject_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class reject_waybillResponseBody
        
        ''' <summary>
        ''' reject_waybillResult is a Boolean result, and it is False both on an explicit False and
        ''' on an absent element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public reject_waybillResult As Boolean
    End Class
    
    ''' <summary>
    ''' This is the envelope for save_waybill_transporter, whose body is the largest one here
    ''' outside the waybill filter classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_waybill_transporterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_waybill_transporter", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_waybill_transporterRequestBody
    End Class
    
    ''' <summary>
    ''' This body has eleven members, Orders 0 to 10. It mixes strings that are dropped when Nothing
    ''' with Integers that are sent on every call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_waybill_transporterRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' waybill_id is sent even at 0, as in the other waybill_id bodies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public car_number As String
        
        ''' <summary>
        ''' driver_tin at Order 4 is a string and is omitted when Nothing. chek_driver_tin next to
        ''' it is an Integer and is not omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public driver_tin As String
        
        ''' <summary>
        ''' chek_driver_tin is an Integer without EmitDefaultValue false. It is written even when
        ''' left at 0, so the service receives a value for it on every call.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public chek_driver_tin As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public driver_name As String
        
        ''' <summary>
        ''' trans_id is also written even at 0. trans_id and trans_txt are separate members, and
        ''' nothing here keeps them consistent with each other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public trans_id As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public trans_txt As String
        
        ''' <summary>
        ''' reception_info and receiver_info reappear at Orders 3 and 4 of
        ''' close_waybill_transporterRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public reception_info As String
        
        ''' <summary>
        ''' receiver_info is the last member here, at Order 10. It is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public receiver_info As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_waybill_transporterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_waybill_transporterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_waybill_transporterResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_waybill_transporterResponseBody
        
        ''' <summary>
        ''' save_waybill_transporterResult is an Integer with a 0 fallback when the element is
        ''' missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public save_waybill_transporterResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for send_waybill_transporter. Its reply carries two values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class send_waybill_transporterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="send_waybill_transporter", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.send_waybill_transporterRequestBody
    End Class
    
    ''' <summary>
    ''' This body adds a non-nullable begin_date at Order 3 after su, sp and waybill_id.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class send_waybill_transporterRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
        
        ''' <summary>
        ''' begin_date is a plain Date, not a Nullable, so it cannot be left unset. An instance
        ''' whose begin_date is never assigned sends the minimum DateTime value with Kind
        ''' Unspecified, and so with no zone suffix.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public begin_date As Date
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class send_waybill_transporterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="send_waybill_transporterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.send_waybill_transporterResponseBody
    End Class
    
    ''' <summary>
    ''' Two values come back: an Integer result at Order 0 and a waybill_number String at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class send_waybill_transporterResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public send_waybill_transporterResult As Integer
        
        ''' <summary>
        ''' waybill_number is Nothing if the reply omits it, while the Integer before it falls back
        ''' to 0. Each member has to be checked on its own.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public waybill_number As String
    End Class
    
    ''' <summary>
    ''' This is the envelope for close_waybill_transporter, whose body ends in a required Date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class close_waybill_transporterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="close_waybill_transporter", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.close_waybill_transporterRequestBody
    End Class
    
    ''' <summary>
    ''' This body has six members. The two info strings sit between waybill_id and delivery_date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class close_waybill_transporterRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public reception_info As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public receiver_info As String
        
        ''' <summary>
        ''' delivery_date is a plain Date, so it is sent on every call. If never assigned it goes
        ''' out as the minimum DateTime value, not as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public delivery_date As Date
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class close_waybill_transporterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="close_waybill_transporterResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.close_waybill_transporterResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class close_waybill_transporterResponseBody
        
        ''' <summary>
        ''' close_waybill_transporterResult is an Integer, with 0 when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public close_waybill_transporterResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for save_invoice. Its request and reply each carry a pair of Integers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_invoiceRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_invoice", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_invoiceRequestBody
    End Class
    
    ''' <summary>
    ''' Both Integers here are sent on every call, including when they are left at 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_invoiceRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
        
        ''' <summary>
        ''' in_inv_id goes out with the request, and out_inv_id comes back in the reply. Both are
        ''' plain Integers, so 0 is sent and read back when a value is not set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public in_inv_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_invoiceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_invoiceResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_invoiceResponseBody
    End Class
    
    ''' <summary>
    ''' The reply carries two Integers, at Orders 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_invoiceResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public save_invoiceResult As Integer
        
        ''' <summary>
        ''' If the reply omits out_inv_id it stays 0, which cannot be told apart from a returned 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public out_inv_id As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for save_waybill_tamplate. The element name keeps the spelling given in
    ''' the attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_waybill_tamplateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_waybill_tamplate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_waybill_tamplateRequestBody
    End Class
    
    ''' <summary>
    ''' Next to su and sp, this body carries a v_name string and the XElement to store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_waybill_tamplateRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' v_name is omitted when Nothing. The XElement at Order 3 is omitted the same way.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public v_name As String
        
        ''' <summary>
        ''' waybill is the same member name and type as in save_waybillRequestBody, but at Order 3
        ''' instead of 2, because v_name comes first here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public waybill As System.Xml.Linq.XElement
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_waybill_tamplateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_waybill_tamplateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_waybill_tamplateResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_waybill_tamplateResponseBody
        
        ''' <summary>
        ''' save_waybill_tamplateResult is an Integer result with the usual 0 fallback.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public save_waybill_tamplateResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybill_tamplates. Its request body is su and sp only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_tamplatesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_tamplates", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_tamplatesRequestBody
    End Class
    
    ''' <summary>
    ''' This body has no filter members, only su and sp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_tamplatesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_tamplatesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_tamplatesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_tamplatesResponseBody
    End Class
    
    ''' <summary>
    ''' Unlike the plain lookups, this reply pairs an Integer at Order 0 with the XElement at Order
    ''' 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_tamplatesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public get_waybill_tamplatesResult As Integer
        
        ''' <summary>
        ''' waybill_tamplates is Nothing when absent. The Integer beside it stays 0 in that case, so
        ''' a missing reply does not show up as an error here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public waybill_tamplates As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_c_waybill. Its body takes two required dates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_c_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_c_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_c_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' s_dt and e_dt are plain Dates, not Nullables as in the filter classes. Both are written on
    ''' every call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_c_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' If s_dt is never assigned it is sent as the minimum DateTime value. Its Kind decides the
        ''' zone suffix, as for the nullable dates.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public s_dt As Date
        
        ''' <summary>
        ''' Nothing here checks that e_dt comes after s_dt. The two values are sent exactly as
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public e_dt As Date
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_c_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_c_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_c_waybillResponseBody
    End Class
    
    ''' <summary>
    ''' This reply reuses the member name waybill_tamplates from get_waybill_tamplatesResponseBody.
    ''' The element name on the wire comes from the member name, so renaming the field would break
    ''' reading.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_c_waybillResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public get_c_waybillResult As Integer
        
        ''' <summary>
        ''' waybill_tamplates is an XElement at Order 1 and is Nothing when the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public waybill_tamplates As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybill_tamplate, the single-item form of
    ''' get_waybill_tamplates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_tamplateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_tamplate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_tamplateRequestBody
    End Class
    
    ''' <summary>
    ''' This body is su and sp followed by an Integer at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_tamplateRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_tamplateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_tamplateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_tamplateResponseBody
    End Class
    
    ''' <summary>
    ''' The reply has an Integer at Order 0 and the XElement waybill_tamplate at Order 1. Note that
    ''' the member name here is singular.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_tamplateResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public get_waybill_tamplateResult As Integer
        
        ''' <summary>
        ''' waybill_tamplate is Nothing if the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public waybill_tamplate As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for delete_waybill_tamplate. It uses the same three-member request
    ''' shape as get_waybill_tamplate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class delete_waybill_tamplateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="delete_waybill_tamplate", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.delete_waybill_tamplateRequestBody
    End Class
    
    ''' <summary>
    ''' This body matches get_waybill_tamplateRequestBody member for member. The type chosen decides
    ''' whether a read or a delete is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class delete_waybill_tamplateRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class delete_waybill_tamplateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="delete_waybill_tamplateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.delete_waybill_tamplateResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class delete_waybill_tamplateResponseBody
        
        ''' <summary>
        ''' delete_waybill_tamplateResult is an Integer, with 0 when absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public delete_waybill_tamplateResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for save_bar_code. Its body type is named by the Body member below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_bar_codeRequest
        
        ''' <summary>
        ''' The save_bar_code element name and namespace come from this attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_bar_code", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_bar_codeRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_bar_codeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_bar_codeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_bar_codeResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_bar_codeResponseBody
        
        ''' <summary>
        ''' save_bar_codeResult is an Integer with a 0 fallback.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public save_bar_codeResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for delete_bar_code. Its key is a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class delete_bar_codeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="delete_bar_code", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.delete_bar_codeRequestBody
    End Class
    
    ''' <summary>
    ''' bar_code is a String at Order 2 and is omitted when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class delete_bar_codeRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' If bar_code is Nothing, the request carries only su and sp.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public bar_code As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class delete_bar_codeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="delete_bar_codeResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.delete_bar_codeResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class delete_bar_codeResponseBody
        
        ''' <summary>
        ''' delete_bar_codeResult is an Integer, 0 if missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public delete_bar_codeResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_bar_codes. Its reply pairs an Integer with an XElement.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_bar_codesRequest
        
        ''' <summary>
        ''' The get_bar_codes element name and namespace come from this attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_bar_codes", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_bar_codesRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_bar_codesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_bar_codesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_bar_codesResponseBody
    End Class
    
    ''' <summary>
    ''' The reply has two values, at Orders 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_bar_codesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public get_bar_codesResult As Integer
        
        ''' <summary>
        ''' bar_codes is Nothing when the reply omits it, while get_bar_codesResult stays 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public bar_codes As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for save_car_numbers. Its body carries one car_number string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_car_numbersRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_car_numbers", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_car_numbersRequestBody
    End Class
    
    ''' <summary>
    ''' This body is su, sp and car_number at Orders 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_car_numbersRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' car_number is omitted when Nothing, leaving just su and sp in the request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public car_number As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class save_car_numbersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="save_car_numbersResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.save_car_numbersResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class save_car_numbersResponseBody
        
        ''' <summary>
        ''' save_car_numbersResult is an Integer with a 0 fallback.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public save_car_numbersResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for delete_car_numbers. It uses the same body shape as
    ''' save_car_numbers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class delete_car_numbersRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="delete_car_numbers", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.delete_car_numbersRequestBody
    End Class
    
    ''' <summary>
    ''' This body matches save_car_numbersRequestBody member for member. Only the type, and with it
    ''' the element name, selects deletion instead of saving.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class delete_car_numbersRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public car_number As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class delete_car_numbersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="delete_car_numbersResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.delete_car_numbersResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class delete_car_numbersResponseBody
        
        ''' <summary>
        ''' delete_car_numbersResult is an Integer, 0 if missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public delete_car_numbersResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_car_numbers. Its body is su and sp only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_car_numbersRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_car_numbers", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_car_numbersRequestBody
    End Class
    
    ''' <summary>
    ''' This body has no car_number member, so nothing in the request narrows the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_car_numbersRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_car_numbersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_car_numbersResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_car_numbersResponseBody
    End Class
    
    ''' <summary>
    ''' The reply pairs an Integer result with an XElement list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_car_numbersResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public get_car_numbersResult As Integer
        
        ''' <summary>
        ''' car_numbers is Nothing if omitted. It is XML, unlike the car_number strings sent to the
        ''' save and delete calls.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public car_numbers As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_name_from_tin. Its body is one of two here keyed by a tin
    ''' string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_name_from_tinRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_name_from_tin", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_name_from_tinRequestBody
    End Class
    
    ''' <summary>
    ''' tin is a String at Order 2. is_vat_payer_tinRequestBody has the same three members in the
    ''' same Orders.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_name_from_tinRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' If tin is Nothing it is omitted, and the request carries only su and sp.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public tin As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_name_from_tinResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_name_from_tinResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_name_from_tinResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_name_from_tinResponseBody
        
        ''' <summary>
        ''' The result is a single String, Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_name_from_tinResult As String
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_error_codes. It has the usual su and sp-only body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_error_codesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_error_codes", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_error_codesRequestBody
    End Class
    
    ''' <summary>
    ''' This body has no filter members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_error_codesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_error_codesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_error_codesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_error_codesResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_error_codesResponseBody
        
        ''' <summary>
        ''' The reply is an XElement returned as is. Integer results from other calls are not looked
        ''' up in it anywhere in this namespace.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_error_codesResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_tin_from_un_id. It is keyed by an Integer un_id.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_tin_from_un_idRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_tin_from_un_id", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_tin_from_un_idRequestBody
    End Class
    
    ''' <summary>
    ''' un_id is written even when it is 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_tin_from_un_idRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' un_id has the same name and type as the un_id returned by chek_service_userResponseBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public un_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_tin_from_un_idResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_tin_from_un_idResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_tin_from_un_idResponseBody
    End Class
    
    ''' <summary>
    ''' Two strings come back, at Orders 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_tin_from_un_idResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_tin_from_un_idResult As String
        
        ''' <summary>
        ''' name is Nothing if the reply omits it, independently of get_tin_from_un_idResult before
        ''' it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public name As String
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_payer_type_from_un_id. It answers with an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_payer_type_from_un_idRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_payer_type_from_un_id", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_payer_type_from_un_idRequestBody
    End Class
    
    ''' <summary>
    ''' This body has the same members and Orders as get_tin_from_un_idRequestBody and
    ''' is_vat_payerRequestBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_payer_type_from_un_idRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public un_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_payer_type_from_un_idResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_payer_type_from_un_idResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_payer_type_from_un_idResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_payer_type_from_un_idResponseBody
        
        ''' <summary>
        ''' get_payer_type_from_un_idResult is an Integer result, 0 if missing. Nothing here maps
        ''' the number to a meaning.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public get_payer_type_from_un_idResult As Integer
    End Class
    
    ''' <summary>
    ''' This is the envelope for is_vat_payer. It is keyed by un_id.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class is_vat_payerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="is_vat_payer", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.is_vat_payerRequestBody
    End Class
    
    ''' <summary>
    ''' un_id at Order 2 is sent even at 0. The String form of this call is is_vat_payer_tin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class is_vat_payerRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public un_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class is_vat_payerResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="is_vat_payerResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.is_vat_payerResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class is_vat_payerResponseBody
        
        ''' <summary>
        ''' A missing element reads as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public is_vat_payerResult As Boolean
    End Class
    
    ''' <summary>
    ''' This is the envelope for is_vat_payer_tin, the String-keyed form of is_vat_payer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class is_vat_payer_tinRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="is_vat_payer_tin", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.is_vat_payer_tinRequestBody
    End Class
    
    ''' <summary>
    ''' The key here is a tin string rather than the Integer un_id used by is_vat_payerRequestBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class is_vat_payer_tinRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' tin is omitted when Nothing, so the request then holds only su and sp.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public tin As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class is_vat_payer_tinResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="is_vat_payer_tinResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.is_vat_payer_tinResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class is_vat_payer_tinResponseBody
        
        ''' <summary>
        ''' A Boolean False here covers both an explicit False and an absent element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public is_vat_payer_tinResult As Boolean
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_adjusted_waybills. It uses the shared su, sp and waybill_id
    ''' body shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_adjusted_waybillsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_adjusted_waybills", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_adjusted_waybillsRequestBody
    End Class
    
    ''' <summary>
    ''' waybill_id is written even when it is 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_adjusted_waybillsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_adjusted_waybillsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_adjusted_waybillsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_adjusted_waybillsResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_adjusted_waybillsResponseBody
        
        ''' <summary>
        ''' The list arrives as an XElement, or Nothing if it is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_adjusted_waybillsResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_adjusted_waybill. Its key member is an Integer at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_adjusted_waybillRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_adjusted_waybill", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_adjusted_waybillRequestBody
    End Class
    
    ''' <summary>
    ''' This body has the same layout as get_waybill_tamplateRequestBody. Only the type, and so the
    ''' operation element, differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_adjusted_waybillRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_adjusted_waybillResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_adjusted_waybillResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_adjusted_waybillResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_adjusted_waybillResponseBody
        
        ''' <summary>
        ''' get_adjusted_waybillResult is an XElement, or Nothing if missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_adjusted_waybillResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_print_pdf. Its reply is the only one here that returns bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_print_pdfRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_print_pdf", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_print_pdfRequestBody
    End Class
    
    ''' <summary>
    ''' This body is su, sp and waybill_id, and waybill_id is sent even at 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_print_pdfRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_print_pdfResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_print_pdfResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_print_pdfResponseBody
    End Class
    
    ''' <summary>
    ''' The reply holds a byte array at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_print_pdfResponseBody
        
        ''' <summary>
        ''' The serializer reads this member from base64 text into a Byte array. It is Nothing when
        ''' the element is absent, and nothing here checks the content of the bytes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_print_pdfResult As Byte()
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_waybill_goods_list. Its body type is named by the Body member
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_goods_listRequest
        
        ''' <summary>
        ''' The get_waybill_goods_list element name and namespace come from this attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_goods_list", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_goods_listRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_waybill_goods_listResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_waybill_goods_listResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_waybill_goods_listResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_goods_listResponseBody
        
        ''' <summary>
        ''' The goods list arrives as one XElement, or Nothing when it is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_waybill_goods_listResult As System.Xml.Linq.XElement
    End Class
    
    ''' <summary>
    ''' This is the envelope for get_buyer_waybilll_goods_list. The element name is taken from the
    ''' attribute exactly as spelled.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_buyer_waybilll_goods_listRequest
        
        ''' <summary>
        ''' Renaming the class would leave the wire name unchanged; only this Name value sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_buyer_waybilll_goods_list", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class get_buyer_waybilll_goods_listResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="get_buyer_waybilll_goods_listResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LANTADEX.API.wsWayBills.get_buyer_waybilll_goods_listResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_buyer_waybilll_goods_listResponseBody
        
        ''' <summary>
        ''' The result is an XElement, in the same form as get_waybill_goods_list, and Nothing if it
        ''' is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public get_buyer_waybilll_goods_listResult As System.Xml.Linq.XElement
    End Class
End Namespace
