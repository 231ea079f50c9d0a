' Defines the two request bodies that carry filter values for the wsWayBills goods-list
' operations, one holding buyer_tin and the other seller_tin. Each is a data contract, so the
' serializer writes the public fields as XML elements in the sequence given by Order, 0 through
' 18. A caller either uses the empty constructor and then sets fields, or uses the full
' constructor, whose parameters follow that same order. Apart from the class name and the field at
' Order 3, the two shapes are identical, so a change to one shape should be made to the other as
' well.
Option Strict On
Option Explicit On


Namespace wsWayBills
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from default IntelliSense lists. The DataContract namespace qualifies
    ''' every element name written for this body, so changing it changes the message shape on the
    ''' wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_waybill_goods_listRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means that when su is Nothing the element is left out of the XML
        ''' entirely, rather than being sent empty or as nil. The same rule applies to every string
        ''' field in both classes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        ''' <summary>
        ''' Strings such as itypes and statuses are passed through as given, with no parsing or
        ''' validation in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        ''' <summary>
        ''' Order 3 is the one slot where the two classes differ: this class sends buyer_tin there,
        ''' and the other class sends seller_tin.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public buyer_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
        ''' <summary>
        ''' Nullable fields have no EmitDefaultValue false, so a value of Nothing is still written,
        ''' as an element marked nil. Each date element is therefore always present, either with a
        ''' value or as nil.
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
        ''' full_amount follows the same nil rule as the dates. A value such as 0D is sent as a real
        ''' zero, which is different from Nothing, which is sent as nil.
        ''' </summary>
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
        ''' With this constructor every field starts as Nothing. Until fields are set, a serialized
        ''' body has no string elements at all and carries all eight nullable elements as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters are positional and follow Order exactly. Many adjacent parameters share a
        ''' type, so passing, for example, a car number in the statuses slot or an end date in a
        ''' start slot still compiles, and the wrong element is sent. Named arguments avoid this.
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
            ' comment is assigned last, matching its Order of 18. Every field is copied as given,
            ' and Nothing is stored unchanged.
            Me.comment = comment
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same attributes and namespace as the class above, so both bodies serialize under
    ''' the same element namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class get_buyer_waybilll_goods_listRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public itypes As String
        
        ''' <summary>
        ''' seller_tin sits at the same Order and follows the same omission rule as buyer_tin in the
        ''' other class, so the remaining elements keep their positions.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public seller_tin As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public statuses As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public car_number As String
        
        ''' <summary>
        ''' As in the other class, nullable dates without EmitDefaultValue false are written as nil
        ''' when they are Nothing.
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
        ''' full_amount is a nullable Decimal with the same nil behaviour, so a value of zero and a
        ''' missing value reach the service differently.
        ''' </summary>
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
        ''' Starting empty works the same way here: strings are omitted and nullables are written as
        ''' nil until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The signature matches the other class parameter for parameter, except that the fourth
        ''' parameter is seller_tin. Code that builds both bodies from the same values must change
        ''' only that argument.
        ''' </summary>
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
            ' comment is the final element at Order 18 and is omitted from the XML when it is
            ' Nothing.
            Me.comment = comment
        End Sub
    End Class
End Namespace
