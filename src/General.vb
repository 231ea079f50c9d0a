Imports LANTADEX.API.wsWayBills
Imports System.Web
Imports System.Xml.Linq
Imports System.Xml.XPath
Imports Newtonsoft.Json


''' <summary>
''' Serves one HTTP request: GetResult calls ReadQueryString to fill the instance fields from the
''' query string and body, dispatches on ProcId, and serializes a clsResult as JSON or XML. Every
''' Oper method and ExecProc reads those fields, so ReadQueryString must run first.
''' </summary>
Public Class General

    Private Enum enResultType
        json = 0
        xml = 1
    End Enum

    Private Context As HttpContext
    Private AppID As String = String.Empty
    Private Content As Specialized.NameValueCollection
    ''' <summary>
    ''' Stays JSON unless the query string carries y=xml.
    ''' </summary>
    Private ResultType As enResultType = enResultType.json
    Private ProcId As Integer = 0
    Private UserId As Integer = 0
    Private ObjId As Integer = 0
    Private OperData As String = String.Empty
    Private OperList As New Dictionary(Of String, String)
    ''' <summary>
    ''' Stays Nothing when the form carried fields, and ExecProc uses that to choose between
    ''' OperList and the JSON body.
    ''' </summary>
    Private OperXml As XDocument
    Private SELER_UN_ID As Integer
    Private S_USER_ID As String
    Private errorsTable As XElement
    ''' <summary>
    ''' Shared by all instances, so it holds whichever request last ran ReadQueryString.
    ''' </summary>
    Public Shared Instance As General

    Public Sub New(_context As HttpContext)
        Context = _context
    End Sub

    Private Function ReadQueryString() As Object
        Instance = Me
        '// conversion of "u" to integer
        Try
            ' The string is converted to Integer implicitly. A missing "u" fails on ToString and a
            ' non-numeric one fails on conversion; the empty Catch then leaves UserId at 0.
            UserId = Context.Request.QueryString("u").ToString
        Catch ex As Exception
        End Try
        '// conversion of "p" to integer
        Try
            ProcId = Context.Request.QueryString("p").ToString
        Catch ex As Exception
        End Try
        '// conversion of "o" to integer
        Try
            ObjId = Context.Request.QueryString("o").ToString
        Catch ex As Exception
        End Try
        '// AppID from the query string, for calls without form data
        AppID = If(Context.Request.QueryString("AppID"), String.Empty)
        '// No empty data to set XML result
        If Context.Request.QueryString("y") IsNot Nothing Then
            ' The match is case-sensitive, so "XML" falls to Case Else and gives JSON.
            Select Case Context.Request.QueryString("y").ToString
                Case "xml"
                    ResultType = enResultType.xml
                Case Else
                    ResultType = enResultType.json
            End Select
        End If
        '// Content geting
        Content = Context.Request.Form
        '// Oper list getting
        Dim IsXmlData As Boolean = False
        If Content IsNot Nothing AndAlso Content.Keys.Count <> 0 Then
            '// Parameters from List
            OperData &= "<Data>"
            ' Every form field goes into OperList, AppID included, but AppID is kept out of the
            ' XML text in OperData.
            For Each key In Content.Keys
                OperList.Add(key, Content(key))
                If key.Equals("AppID") Then
                    AppID = Content(key)
                Else
                    IsXmlData = True
                    ' This compares the field's value, not its key, so a field whose value is
                    ' exactly "Photo" is left out of OperData but stays in OperList.
                    If Not Content(key).ToString.Equals("Photo") Then
                        ' For example, key Qty with value 2 appends <Qty>2</Qty>.
                        OperData &= String.Format("<{0}>{1}</{0}>", key, Content(key).ToString)
                    End If
                End If
            Next
            OperData &= "</Data>"
        End If
        '// Parameters from XML, or a form that holds only the AppID
        If IsXmlData OrElse OperList.ContainsKey("AppID") Then
            Return True
        End If
        '// Get Stream from Input and to XML object
        ' add json support 18.01.2016
        Dim JsonContent As String = String.Empty
        Using ms As New IO.MemoryStream()
            Context.Request.InputStream.CopyTo(ms)
            JsonContent = Text.Encoding.UTF8.GetString(ms.ToArray)
        End Using

        ' The JSON is wrapped in a root element named "P", and the True argument marks arrays with
        ' a json:Array attribute. For example, {"Goods":{"Qty":"2"}} becomes
        ' <P><Goods><Qty>2</Qty></Goods></P>.
        OperXml =
            JsonConvert.DeserializeXNode(
                JsonContent,
                "P",
                True)
        Return True
    End Function

    ''' <summary>
    ''' Uses TripleDES with the library defaults of CBC mode and PKCS7 padding. The key is the
    ''' 16-byte MD5 of the key text's ASCII bytes, and the IV is fixed. The Base64 output has /, +
    ''' and = spelled out as words.
    ''' </summary>
    Private Function EncryptCode(inputVal As String, key As String) As String
        ' // from Examples
        Dim TripleDes As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim Hash_MD5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Try
            ' ASCII encoding turns any non-ASCII character into '?' before encryption.
            Dim DataToEncrypt As Byte() = Text.Encoding.ASCII.GetBytes(inputVal)
            Dim IV() As Byte = {&HF0, 3, 45, 29, 0, &H4C, &HAD, 59}
            ' Create the byte arrays for the encryption and decryption keys
            Dim KeyByte As Byte() = Hash_MD5.ComputeHash(Text.Encoding.ASCII.GetBytes(key))
            'Set the secret key for the tripleDES algorithm
            TripleDes.Key = KeyByte
            TripleDes.IV = IV
            'Create the encoder
            Dim encryptor As System.Security.Cryptography.ICryptoTransform = TripleDes.CreateEncryptor()
            inputVal = Convert.ToBase64String(encryptor.TransformFinalBlock(DataToEncrypt, 0, DataToEncrypt.Length))
            Return inputVal.Replace("/", "abs").Replace("+", "plus").Replace("=", "equals")
        Catch ex As System.Security.Cryptography.CryptographicException
            Throw ex
        Catch ex As FormatException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on success and on rethrow alike, so the key material is cleared either way.
            TripleDes.Clear()
            Hash_MD5.Clear()
            TripleDes = Nothing
            Hash_MD5 = Nothing
        End Try
    End Function

    ''' <summary>
    ''' The expected AppID is the SHA-512 of the setting GUID, the reversed nine-digit UserId and
    ''' the reversed server date. For example, UserId 42 pads to 000000042 and reverses to
    ''' 240000000. The key therefore changes at the server's local midnight.
    ''' </summary>
    Private Function ValidAppID() As Boolean
        Dim AppKey As String = String.Format(
            "{0}-{1}-{2}",
            My.Settings.AppGUID,
            StrReverse(UserId.ToString.PadLeft(9, "0")),
            StrReverse(DateTime.Now.ToString("yyyyMMdd")))
        ' SHA512 yields uppercase hex and Equals is case-sensitive, so the client must send the
        ' same 128 uppercase characters.
        Return SHA512(AppKey).Equals(AppID)
    End Function

    ''' <summary>
    ''' It has no As clause, so it returns Object holding the hex String.
    ''' </summary>
    Public Function SHA512(Input As String)
        Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(Input)
        Using hash As System.Security.Cryptography.SHA512 = System.Security.Cryptography.SHA512.Create()
            Dim hashedInputBytes As Byte() = hash.ComputeHash(bytes)

            ' Convert to hex text.
            Dim hashedInputStringBuilder As New System.Text.StringBuilder(128)
            For Each b As Byte In hashedInputBytes
                ' X2 writes two uppercase hex digits per byte, so 64 bytes become 128 characters,
                ' matching the builder's capacity.
                hashedInputStringBuilder.Append(b.ToString("X2"))
            Next
            Return hashedInputStringBuilder.ToString()
        End Using
    End Function

    Friend Sub Show(msg As String)
    End Sub

    Private Function ImageTo64String(img As Drawing.Image) As String
        If img Is Nothing Then
            Return String.Empty
        End If
        Dim image = New IO.MemoryStream()

        ' The image is encoded as PNG. ToArray still works after Close because a MemoryStream
        ' keeps its buffer.
        img.Save(image, Drawing.Imaging.ImageFormat.Png)
        image.Close()
        Dim imageBytes As Byte() = image.ToArray()
        image.Dispose()
        Return Convert.ToBase64String(imageBytes)
    End Function

    Public Function CheckUser() As Boolean
        Dim tws As wsWayBills.WayBillsSoapClient = New wsWayBills.WayBillsSoapClient()
        Dim ret As Boolean = False
        Try
            ' The call uses the credentials from settings together with the seller and user id
            ' fields. Exceptions from the service propagate to the caller.
            ret = tws.chek_service_user(My.Settings.RsNm, My.Settings.RsPw, SELER_UN_ID, S_USER_ID)
        Catch ex As Exception
            Throw
        End Try
        tws.Close()

        Return ret
    End Function

    Public Function GetName(tin As String, ByRef name As String, ByRef isPayer As Boolean) As Boolean
        ' Preset to a fixed message so a caller still has text when False is returned. isPayer is
        ' left untouched on those paths.
        name = "არ არის გაწერილი შემოსავლების სამსახურის სერვისის მომხმარებელი"
        ' With no service user configured, the method returns False before any service call.
        If String.IsNullOrEmpty(My.Settings.RsNm) Then
            Return False
        End If

        Dim tws As wsWayBills.WayBillsSoapClient = New wsWayBills.WayBillsSoapClient()
        If Not CheckUser() Then
            Return False
        End If
        isPayer = tws.is_vat_payer_tin(My.Settings.RsNm, My.Settings.RsPw, tin)
        name = tws.get_name_from_tin(My.Settings.RsNm, My.Settings.RsPw, tin).Trim
        tws.Close()
        Return True
    End Function

    Private Function GetError(code As Integer) As String
        Try
            Dim tws As wsWayBills.WayBillsSoapClient = New wsWayBills.WayBillsSoapClient()
            ' Fetches the whole error-code list on every call.
            Dim errorTable = (From node In tws.get_error_codes(My.Settings.RsNm, My.Settings.RsPw).Elements
                            Select New With {Key .ID = node.Element("ID").Value, Key .TEXT = node.Element("TEXT").Value}).ToList
            '//
            For Each _err In errorTable
                ' ID is text compared to an Integer, so VB converts it; no match gives an empty
                ' string, and any failure returns the exception message as the text.
                If _err.ID = code Then
                    Return _err.TEXT
                End If
            Next
            Return String.Empty
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Function ErrorText(errorID As Integer) As String
        Dim tws As wsWayBills.WayBillsSoapClient = New wsWayBills.WayBillsSoapClient()
        ' Defaults to the number as text when no code matches.
        Dim result As String = errorID
        ' The list is fetched once per instance and cached in errorsTable for later calls.
        If errorsTable Is Nothing Then
            errorsTable = tws.get_error_codes(My.Settings.RsNm, My.Settings.RsPw)
        End If
        Dim dataFind = From node In errorsTable.Elements
                            Select New With {Key .ID = node.Element("ID").Value, Key .TEXT = node.Element("TEXT").Value}
        '//
        For Each _err In dataFind
            ' If several entries share the ID the last one wins. For example, 5 with text T gives
            ' "ErrorID = 5", a line break, then T.
            If _err.ID = errorID Then
                result = "ErrorID = " & errorID & vbCrLf & _err.TEXT
            End If
        Next
        Return result
    End Function

    Private Function ErrorText(result As XElement) As String
        Dim tws As wsWayBills.WayBillsSoapClient = New wsWayBills.WayBillsSoapClient()
        ' STATUS is text and is passed to the Integer overload through implicit conversion.
        Dim err As String = ErrorText(result.Element("STATUS").Value)
        Dim waybill = From node In result.Element("GOODS_LIST").Elements
                        Select New With {
                            Key .ERROR = node.Element("ERROR").Value,
                            Key .BarCode = node.Element("BAR_CODE").Value,
                            Key .GoodsName = node.Element("W_NAME").Value}
        Dim wayerr As String = String.Empty
        ' Each goods line adds its error text, then its bar code and name, so item errors follow
        ' the overall status.
        For Each way In waybill
            wayerr &= vbCrLf &
                ErrorText(way.ERROR) & vbCrLf &
                way.BarCode & "   " & way.GoodsName
        Next
        Return err & wayerr
    End Function

    ''' <summary>
    ''' Every exception becomes Message with Successed False, and a serialized result is returned
    ''' either way.
    ''' </summary>
    Public Function GetResult() As String
        Dim result As New clsResult
        Try
            ReadQueryString()
            ' Procedures 0 and 22 skip the AppID check. 101 leaves Result unset yet still reports
            ' success.
            Select Case ProcId
                Case 0
                    result.Result = GetOper000()
                Case 22
                    result.Result = GetOper022()
                Case 101
                Case Else
                    result.Result = ExecProc()
            End Select
            result.Successed = True
        Catch ex As Exception
            result.Message = ex.Message
            result.Successed = False
        End Try

        Dim _result As String = String.Empty
        ' If ReadQueryString failed before reading y, the JSON default applies.
        Select Case ResultType
            Case enResultType.json
                _result = result.ToJson
            Case enResultType.xml
                _result = result.ToXml
        End Select
        Return _result
    End Function

    Private Function GetOper000() As DataTable
        Dim result As DataTable = New DataTable("QueryResult")
        result.Columns.Add("ServerTime")
        result.Columns.Add("ConnectionString")
        Dim constr As String = String.Empty
        Try
            constr = SQL.ConnectionString
            ' Keeps parts 0, 1 and 3 of the semicolon-split string. With fewer than four parts the
            ' indexing throws, the Catch swallows it, and constr keeps the value read just before.
            constr = constr.Split(";")(0) & "; " &
                constr.Split(";")(1) & "; " &
                constr.Split(";")(3)
        Catch ex As Exception

        End Try
        result.Rows.Add(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"), constr)
        Return result
    End Function

    Class clsIdResult
        Public Property ObjId As Integer
        Public Sub New(id As Integer)
            ObjId = id
        End Sub
    End Class

    Private Function GetOper022() As DataTable
        ' Reads "o" as raw text rather than using ObjId, so a tax number like 01234 keeps its
        ' leading zero.
        Dim tin As String = Context.Request.QueryString("o")
        Dim name As String = String.Empty
        Dim ispayer As Boolean = False
        If Not GetName(tin, name, ispayer) Then
            Throw New Exception($"იურიდიული/ფიზიკური პირი საიდენტიფიკაციო/პირადი ნომერით [{tin}] ვერ მოიძებნა (returned false)")
        End If
        ' And evaluates both sides; the error is raised only when the name is empty and the party
        ' is not a VAT payer.
        If String.IsNullOrEmpty(name) And ispayer = False Then
            Throw New Exception($"იურიდიული/ფიზიკური პირი საიდენტიფიკაციო/პირადი ნომერით [{tin}] ვერ მოიძებნა (name is null)")
        End If
        '//
        Dim result As DataTable = New DataTable("QueryResult")
        result.Columns.Add("ID")
        result.Columns.Add("Name")
        result.Columns.Add("isPayer")
        result.Rows.Add(tin, name, ispayer)
        Return result
    End Function

    Private Function ExecProc() As Object
        ' Numbers below 1000 that were not dispatched in GetResult return Nothing with no AppID
        ' check.
        If ProcId < 1000 Then
            Return Nothing
        End If
        If Not ValidAppID() Then
            Throw New Exception("AppID is not valid")
        End If
        If OperXml Is Nothing Then
            Dim Queryparam As New SQL.Param
            ' In the form path all fields, AppID included, go into one unnamed parameter set.
            For Each item In OperList
                Queryparam.Add(item.Key, item.Value)
            Next
            Return SQL.Result(UserId, ProcId, ObjId, Queryparam).Table
        Else
            Dim Params As New List(Of SQL.Param)
            Dim Queryparam As SQL.Param = Nothing
            ' Each child of P that has children becomes a Param named after it. For example,
            ' <P><Head><A>1</A></Head><X>2</X></P> yields one Param "Head" with A=1, and X is
            ' ignored.
            For Each Ots As XElement In OperXml.Document.Elements("P").Elements
                If Ots.HasElements Then
                    Queryparam = New SQL.Param(Ots.Name.ToString)
                    For Each term As XElement In Ots.Elements
                        Queryparam.Add(term.Name.ToString, term.Value)
                    Next
                    ' Groups that end up with no keys are not sent.
                    If Queryparam.Keys.Count > 0 Then
                        Params.Add(Queryparam)
                    End If
                End If
            Next
            Dim res = SQL.Result(UserId, ProcId, ObjId, Params)
            ' An empty result is replaced by a "Result" table with one ID row holding ObjId, so
            ' the caller still gets the object id back.
            If res.TableIsEmpty Then
                Dim tbl As DataTable = New DataTable("Result")
                tbl.Columns.Add("ID", Type.GetType("System.Int32"))
                tbl.Rows.Add(ObjId)
                Return tbl
            Else
                Return res.Table
            End If
        End If
    End Function

End Class
