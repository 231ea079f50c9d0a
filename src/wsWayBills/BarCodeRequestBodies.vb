' Declares the message bodies for two service operations, one that saves a bar code record and one
' that looks up bar codes, both serialized as data contracts in the tempuri.org namespace. Each
' public field carries an Order value that fixes its element position in the message. The
' constructors only copy their arguments into those fields.
Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace wsWayBills
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this type from IntelliSense by default, while the second
    ''' class has no such attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class save_bar_codeRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue set to false, a string left as Nothing is left out of the message
        ''' entirely rather than sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public bar_code As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public goods_name As String
        
        ''' <summary>
        ''' This field has no EmitDefaultValue setting, so unit_id is always sent, and an unset
        ''' value goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public unit_id As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public unit_txt As String
        
        ''' <summary>
        ''' a_id is likewise always serialized, sending 0 when it is not assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public a_id As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument maps to the field of the same name, and the fields are written in Order 0
        ''' through 6. Swapping two string arguments still compiles but puts each value in the wrong
        ''' element.
        ''' </summary>
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal bar_code As String, ByVal goods_name As String, ByVal unit_id As Integer, ByVal unit_txt As String, ByVal a_id As Integer)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.bar_code = bar_code
            Me.goods_name = goods_name
            Me.unit_id = unit_id
            Me.unit_txt = unit_txt
            Me.a_id = a_id
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class get_bar_codesRequestBody
        
        ''' <summary>
        ''' All three members are strings that are skipped when Nothing, so an instance from the
        ''' parameterless constructor serializes with no child elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public su As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public bar_code As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal su As String, ByVal sp As String, ByVal bar_code As String)
            MyBase.New
            Me.su = su
            Me.sp = sp
            Me.bar_code = bar_code
        End Sub
    End Class
End Namespace
