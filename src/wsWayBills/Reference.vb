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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public buyer_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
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
        
        ''' <summary>
        ''' Like the dates, an unset amount is sent as a nil element rather than left out. A value
        ''' of 0 is sent as 0, so zero and unset stay distinct on the wire.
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
        ''' itypes, statuses and s_user_ids each travel as one string. Nothing here splits, joins or
        ''' validates their content, so any list inside them must already be formatted by the
        ''' caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public s_user_ids As String
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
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
        ''' Leaves every field Nothing, so the body sends only nil elements for the dates and
        ''' full_amount until fields are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal itypes As String, ByVal seller_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.itypes = itypes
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public buyer_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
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
End Namespace
