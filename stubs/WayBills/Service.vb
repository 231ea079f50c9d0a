' Stand-in for the revenue service's waybill SOAP service: an ASMX service with only the three
' operations that the API calls, answering from the plain data file WayBills.txt beside it.
<WebService(Namespace:="http://tempuri.org/")>
Public Class Service
    Inherits WebService

    ' The data file's lines of one kind ("user" or "tin"), split into their fields.
    Private Function Data(kind As String, fields As Integer) As String()()
        Return (From line In IO.File.ReadAllLines(Server.MapPath("WayBills.txt"))
                Where line.StartsWith(kind & " ")
                Select Split(line, " ", fields)).ToArray
    End Function

    Private Function Taxpayer(tin As String) As String()
        Return Data("tin", 4).FirstOrDefault(Function(f) f(1) = tin)
    End Function

    <WebMethod>
    Public Function chek_service_user(su As String, sp As String, <Runtime.InteropServices.Out> ByRef un_id As Integer, <Runtime.InteropServices.Out> ByRef s_user_id As Integer) As Boolean
        Dim user = Data("user", 5).FirstOrDefault(Function(f) f(1) = su AndAlso f(2) = sp)
        If user Is Nothing Then Return False
        un_id = user(3)
        s_user_id = user(4)
        Return True
    End Function

    <WebMethod>
    Public Function is_vat_payer_tin(su As String, sp As String, tin As String) As Boolean
        Dim found = Taxpayer(tin)
        Return found IsNot Nothing AndAlso found(2) = "1"
    End Function

    <WebMethod>
    Public Function get_name_from_tin(su As String, sp As String, tin As String) As String
        Dim found = Taxpayer(tin)
        Return If(found Is Nothing, String.Empty, found(3))
    End Function
End Class
