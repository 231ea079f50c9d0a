' Runs numbered stored procedures through SqlClient and wraps what they return in a SqlResult.
' Every public Result overload turns its arguments into an XDocument and ends in the XDocument
' overload. That overload calls the procedure with a user id, an object id and the XML, then loads
' the returned rows into a DataTable. It reads back the output object id, the output XML and the
' return value. The shared CommandString holds a text form of the latest call and is overwritten
' on every call.
Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Configuration


Public Class SQL

#Region "Declarations"
    ''' <summary>
    ''' Shared by all callers and threads, set at the start of each core Result call, and never
    ''' executed.
    ''' </summary>
    Public Shared CommandString As String = String.Empty
#End Region

#Region "Methods"
    ''' <summary>
    ''' Reads the "MainConnectionString" entry from the application configuration; if that entry is
    ''' absent, the indexer returns Nothing and this line throws.
    ''' </summary>
    Public Shared Function ConnectionString() As String

        Return ConfigurationManager.ConnectionStrings("MainConnectionString").ConnectionString

    End Function

    ''' <summary>
    ''' Carries one call's return value, output id, output XML and rows, plus timing: construction
    ''' stamps Started and Fill stamps Finished.
    ''' </summary>
    Public Class SqlResult
        Private mRetVal As Integer = 0
        Private mObjId As Integer = 0
        Private mObjXml As Xml.Linq.XDocument = Nothing
        Private mTable As DataTable = Nothing
        Private mStarted As DateTime
        Private mFinished As DateTime
        ''' <summary>
        ''' Becomes True only when Fill receives a non-Nothing table; the core Result always passes
        ''' one.
        ''' </summary>
        Private _Done As Boolean = False

        Public ReadOnly Property Done As Boolean
            Get
                Return _Done
            End Get
        End Property
        Public ReadOnly Property RetVal As Integer
            Get
                Return mRetVal
            End Get
        End Property

        Public ReadOnly Property ObjId As Integer
            Get
                Return mObjId
            End Get
        End Property

        Public ReadOnly Property ObjXml As Xml.Linq.XDocument
            Get
                Return mObjXml
            End Get
        End Property

        Public ReadOnly Property Table As DataTable
            Get
                Return mTable
            End Get
        End Property

        Public ReadOnly Property Started As DateTime
            Get
                Return mStarted
            End Get
        End Property

        Public ReadOnly Property Finished As DateTime
            Get
                Return mFinished
            End Get
        End Property

        ''' <summary>
        ''' Finished minus Started; before Fill runs, Finished is the default DateTime, so the span
        ''' is hugely negative.
        ''' </summary>
        Public ReadOnly Property ExecTime As TimeSpan
            Get
                Return mFinished.Subtract(mStarted)
            End Get
        End Property

        Public Sub New()
            mStarted = DateTime.Now
        End Sub

        Public Sub Fill(vRetVal As Integer,
                        vObjId As Integer,
                        vObjXml As Xml.Linq.XDocument,
                        vTable As DataTable)
            mFinished = DateTime.Now
            mObjId = vObjId
            mObjXml = vObjXml
            mRetVal = vRetVal
            mTable = vTable
            ' Columns loaded from a reader can carry constraints from the result schema; clearing
            ' them lets callers edit or null any cell without DataTable exceptions.
            If Not mTable Is Nothing Then
                For Each col As DataColumn In mTable.Columns
                    col.AllowDBNull = True
                    col.ReadOnly = False
                Next
                _Done = True
            End If
        End Sub

        Public Function TableIsEmpty() As Boolean
            If mTable Is Nothing Then Return True
            If mTable.Rows.Count = 0 Then Return True
            Return False
        End Function
        ''' <summary>
        ''' Declared Overloads rather than Overrides, so only calls made through a SqlResult-typed
        ''' reference reach this text.
        ''' </summary>
        Overloads Function ToString() As String
            Dim val As String = String.Empty
            val += "ObjId:" & vbTab & CStr(ObjId)
            val += vbCrLf & "Return:" & vbTab & CStr(RetVal)
            If Table Is Nothing Then
                val += vbCrLf & "Table:" & vbTab & "Nothing"
            ElseIf Table.Rows.Count = 0 Then
                val += vbCrLf & "Table:" & vbTab & "Empty"
            Else
                val += vbCrLf & "Table:" & vbTab & CStr(Table.Rows.Count) & " rows"
            End If
            val += vbCrLf & "Time:" & vbTab & ExecTime.TotalSeconds
            val += vbCrLf & vbCrLf & "ObjXml:" & vbCrLf & ObjXml.ToString
            Return val
        End Function
        ''' <summary>
        ''' Expects at least one row; check TableIsEmpty first, since an empty table makes Rows(0)
        ''' throw.
        ''' </summary>
        Public Function Row() As DataRow
            Return Table.Rows(0)
        End Function
    End Class

    ''' <summary>
    ''' Sends an empty Param, so the procedure receives the document &lt;P /&gt;.
    ''' </summary>
    Public Shared Function Result(ByVal userId As Integer, ByVal procId As Integer, ByRef objId As Integer) As SqlResult
        Return Result(userId, procId, objId, New Param)
    End Function

    ''' <summary>
    ''' Keys become XML attribute names, so each must be a valid XML name; a repeated key makes Add
    ''' throw, as with any Dictionary.
    ''' </summary>
    Public Class Param : Inherits Dictionary(Of String, String)
        Public Name As String = "P"
        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub
        ''' <summary>
        ''' Leaves Name as "P" and adds one entry.
        ''' </summary>
        Public Sub New(ByVal key As String, ByVal value As String)
            Me.New()
            Add(key, value)
        End Sub
        Public Sub New(ByVal name As String, ByVal key As String, ByVal value As String)
            Me.New(name)
            Add(key, value)
        End Sub
        Public Overloads Sub Add(ByVal key As String, ByVal value As String)
            MyBase.Add(key, value)
        End Sub
        ''' <summary>
        ''' For example, New Param("Item", "Id", "5").Xel gives &lt;Item Id="5" /&gt;, with
        ''' attributes in enumeration order.
        ''' </summary>
        Public Function Xel() As Xml.Linq.XElement
            Dim val As New Xml.Linq.XElement(Name)
            For Each kvp As KeyValuePair(Of String, String) In Me
                val.Add(New Xml.Linq.XAttribute(kvp.Key, kvp.Value))
            Next
            Return val
        End Function
    End Class

    Public Shared Function Result(ByVal userId As Integer, ByVal procId As Integer, ByRef objId As Integer, ByVal param As Param) As SqlResult
        Dim xml As New Xml.Linq.XDocument
        xml.Add(param.Xel)
        Return Result(userId, procId, objId, xml)
    End Function
    ''' <summary>
    ''' Nests every Param element under one outer P root, e.g. &lt;P&gt;&lt;Item Id="5"
    ''' /&gt;&lt;Item Id="6" /&gt;&lt;/P&gt;.
    ''' </summary>
    Public Shared Function Result(ByVal userId As Integer, ByVal procId As Integer, ByRef objId As Integer, ByVal params As List(Of Param)) As SqlResult
        Dim xml As New Xml.Linq.XDocument
        Dim par As New Xml.Linq.XElement("P")
        For Each p In params
            par.Add(p.Xel)
        Next
        xml.Add(par)
        Return Result(userId, procId, objId, xml)
    End Function

    ''' <summary>
    ''' objId and objXml are ByRef: after the call they hold the procedure's output values, or keep
    ''' what was sent if reading the outputs fails.
    ''' </summary>
    Public Shared Function Result(ByVal userId As Integer, ByVal procId As Integer, ByRef objId As Integer, ByRef objXml As Xml.Linq.XDocument) As SqlResult
        ' Placeholder 0 is a line break appended at the end; 1 to 4 are procId, userId, objId and
        ' the XML text.
        CommandString = String.Format("exec sp_{1} {2}, {3}, N'{4}'{0}", vbCrLf, procId, userId, objId, objXml.ToString)
        Dim dt As New DataTable("Result")
        Using cmd As New SqlClient.SqlCommand
            cmd.Connection = New SqlClient.SqlConnection(ConnectionString)
            ' The procedure name is derived from procId; procId 12 calls sp_12.
            cmd.CommandText = String.Format("sp_{0}", procId)
            cmd.CommandType = CommandType.StoredProcedure
            Dim pUserId As New SqlClient.SqlParameter("@UserId", SqlDbType.Int)
            pUserId.Direction = ParameterDirection.Input
            pUserId.Value = userId
            cmd.Parameters.Add(pUserId)
            Dim pObjId As New SqlClient.SqlParameter("@ObjId", SqlDbType.Int)
            ' InputOutput lets the procedure both read the caller's id and return a new one, for
            ' example after an insert.
            pObjId.Direction = ParameterDirection.InputOutput
            pObjId.Value = objId
            cmd.Parameters.Add(pObjId)
            Dim pObjXml As New SqlClient.SqlParameter("@ObjXml", SqlDbType.Xml)
            pObjXml.Direction = ParameterDirection.InputOutput
            pObjXml.Value = New SqlTypes.SqlXml(objXml.CreateReader)
            cmd.Parameters.Add(pObjXml)
            Dim pRetVal As New SqlClient.SqlParameter("@RetVal", SqlDbType.Int)
            pRetVal.Direction = ParameterDirection.ReturnValue
            pRetVal.Value = 0
            cmd.Parameters.Add(pRetVal)
            If cmd.Connection.State = ConnectionState.Closed Then cmd.Connection.Open()
            ' Created after the connection opens, so ExecTime covers execution and loading, not
            ' connecting.
            Dim val As New SqlResult
            Try
                ' CloseConnection closes the connection when the reader is disposed, so the
                ' connection needs no separate close on success.
                Using reader As SqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    dt.Load(reader)
                End Using
            Catch ex As Exception
                cmd.Connection.Close()
                Throw ex
            End Try
            ' SqlClient fills output and return parameters only after the reader closes, which is
            ' why they are read after the Using block. A failed read leaves retVal at 0.
            Dim retVal As Integer = 0
            Try
                retVal = cmd.Parameters("@RetVal").Value
            Catch ex As Exception
            End Try
            Try
                objId = cmd.Parameters("@ObjId").Value
            Catch ex As Exception
            End Try
            Try
                objXml = Xml.Linq.XDocument.Parse(cmd.Parameters("@ObjXml").Value.Value)
            Catch ex As Exception
            End Try
            ' The table is passed even when empty, so Done is True here.
            val.Fill(retVal, objId, objXml, dt)
            Return val
        End Using
    End Function

#End Region

End Class
