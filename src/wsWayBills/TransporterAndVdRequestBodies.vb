' Defines the data contract classes that WCF serializes as the bodies of four SOAP requests in the
' tempuri.org namespace: one waybill listing query with many optional filters, and three calls
' that each target a single waybill by integer id. Each class is a plain bag of public fields with
' two constructors: an empty one for the serializer and one that copies every argument into the
' field of the same name. The Order values fix the sequence of XML elements. Strings marked
' EmitDefaultValue false are dropped when Nothing, while Date, Integer and Nullable fields always
' produce an element.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace wsWayBills
    
    ''' <summary>
    ''' Every filter here can be left unset: string filters can be Nothing and are then omitted,
    ''' while the date, amount and is_confirmed filters are Nullable and are then sent as nil
    ''' elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_transporter_waybillsRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means that a Nothing value writes no su element at all, rather
        ''' than an empty or nil one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public buyer_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public statuses As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public car_number As String
        
        ''' <summary>
        ''' This field has no EmitDefaultValue false, so a Nothing value is still serialized as an
        ''' element marked nil, not left out. The receiver therefore sees an explicit nil, which
        ''' differs from how the string filters above are handled.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public begin_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public begin_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public create_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public create_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public driver_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public delivery_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public delivery_date_e As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The amount filter is Nullable(Of Decimal), so it can be left unset. Unset means nil on
        ''' the wire, never zero, which keeps zero available as a real filter value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public full_amount As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public waybill_number As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public close_date_s As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public close_date_e As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public s_user_ids As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public comment As String
        
        ''' <summary>
        ''' Nullable(Of Integer): when this is Nothing, the element is written as nil, as with the
        ''' other nullable fields.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public is_confirmed As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Used by the serializer when reading. Calling it directly leaves every field Nothing, so
        ''' the resulting message holds only the twelve nullable elements, each nil, and none of the
        ''' seven strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 18 exactly, so positional arguments line up with the
        ''' wire sequence. Because many parameters are strings, swapping two of them (for example
        ''' buyer_tin and driver_tin) still compiles and silently sends the wrong filter.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal buyer_tin As String, ByVal statuses As String, ByVal car_number As String, ByVal begin_date_s As System.Nullable(Of Date), ByVal begin_date_e As System.Nullable(Of Date), ByVal create_date_s As System.Nullable(Of Date), ByVal create_date_e As System.Nullable(Of Date), ByVal driver_tin As String, ByVal delivery_date_s As System.Nullable(Of Date), ByVal delivery_date_e As System.Nullable(Of Date), ByVal full_amount As System.Nullable(Of Decimal), ByVal waybill_number As String, ByVal close_date_s As System.Nullable(Of Date), ByVal close_date_e As System.Nullable(Of Date), ByVal s_user_ids As String, ByVal comment As String, ByVal is_confirmed As System.Nullable(Of Integer))
            MyBase.New
            Me.su = su
            Me.sp = sp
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
    ''' Unlike the listing request, begin_date and waybill_id here are non-nullable value types.
    ''' They are always serialized, even when the caller never set them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class send_waybil_vdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' A plain Date that is never assigned is serialized as Date's default value (0001-01-01
        ''' 00:00:00), not omitted, so callers must set it explicitly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public begin_date As Date
        
        ''' <summary>
        ''' An unassigned waybill_id is sent as 0, since Integer has no Nothing state that would
        ''' omit it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public waybill_id As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the element Order 0 to 3. All four values are copied as given,
        ''' with no checking of the date or id.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal begin_date As Date, ByVal waybill_id As Integer)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.begin_date = begin_date
            Me.waybill_id = waybill_id
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has the same shape as the send request, but its date field is delivery_date.
    ''' The same rule holds: an unset date or id still goes out as the type's default value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class close_waybill_vdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' A non-nullable Date, so it is always present in the message. It defaults to 0001-01-01
        ''' 00:00:00 if never assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public delivery_date As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public waybill_id As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor only copies its arguments in wire order; nothing is validated.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal delivery_date As Date, ByVal waybill_id As Integer)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.delivery_date = delivery_date
            Me.waybill_id = waybill_id
        End Sub
    End Class
    
    ''' <summary>
    ''' This request pairs the integer waybill_id with an optional comment. The id is always sent,
    ''' while the comment is dropped when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ref_waybill_vdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public waybill_id As Integer
        
        ''' <summary>
        ''' EmitDefaultValue false: a Nothing comment produces no element, so callers can omit it
        ''' without sending nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public comment As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters are in the same order as Order 0 to 3. Passing Nothing for comment yields a
        ''' message with only su, sp and waybill_id, and su and sp are themselves dropped if
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal waybill_id As Integer, ByVal comment As String)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.waybill_id = waybill_id
            Me.comment = comment
        End Sub
    End Class
End Namespace
