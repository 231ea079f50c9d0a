Imports System.Xml.Serialization
Imports System.IO
Imports Newtonsoft.Json

''' <summary>
''' Carries a success flag, a message and an optional table, and serializes itself as JSON, XML or
''' plain text.
''' </summary>
<Serializable>
Public Class clsResult
    Public Successed As Boolean
    Public Message As String
    Public Result As DataTable

    Public Sub New()
        Successed = False
        Message = String.Empty
        Result = Nothing
    End Sub

    Function ToJson() As String
        Dim lsJSON As String = String.Empty
        ' The existing message is kept only for failures; on success lsMsg starts empty, so a
        ' serialization error replaces a success message instead of being appended to it.
        Dim lsMsg As String = If(Successed, String.Empty, Message)
        Try
            lsJSON = JsonConvert.SerializeObject(Me, Newtonsoft.Json.Formatting.Indented)
        Catch ex As Exception
            Successed = False
            lsMsg &= IIf(String.IsNullOrEmpty(Message), String.Empty, vbCrLf & vbCrLf) & ex.Message
        End Try
        ' Runs after serialization, so the returned text never contains the serialization error;
        ' on failure lsJSON stays empty and the error is visible only in Message afterwards.
        If Not Successed Then Message = lsMsg
        Return lsJSON
    End Function

    Function ToXml() As String
        Dim lsXml As String = String.Empty
        Dim lsMsg As String = If(Successed, String.Empty, Message)
        Try
            Dim loSerializer As New XmlSerializer(GetType(clsResult))
            Dim loWriter As New StringWriter()
            loSerializer.Serialize(loWriter, Me)
            lsXml = loWriter.ToString()
        Catch ex As Exception
            Successed = False
            lsMsg &= IIf(String.IsNullOrEmpty(Message), String.Empty, vbCrLf & vbCrLf) & ex.Message
        End Try
        If Not Successed Then Message = lsMsg
        ' If XML failed while a table was present, retry once without it; the second call sees
        ' Result as Nothing, so it cannot recurse again, and Message already carries the first
        ' error.
        If String.IsNullOrEmpty(lsXml) AndAlso Result IsNot Nothing Then
            Result = Nothing
            Return ToXml()
        End If
        Return lsXml
    End Function

    Function ToString()
        ' Placeholder {3} is the line break that separates the three fields.
        Return String.Format("Successed: {0}{3}Message: {1}{3}Result:{3}{2}", Successed, Message, TableToString(Result), vbCrLf)
    End Function

    Private Shared Function TableToString(ByVal dt As DataTable) As String
        If dt Is Nothing Then Return "Result is Nothing"
        ' Otherwise one header line of column names, then one line per row; columns Id and Name
        ' with a row 1, "a" give "Id Name " and "1 a ", each followed by a line break.
        If dt.Rows.Count = 0 Then Return "Table is Empty"
        Dim lsStr As String = String.Empty
        lsStr &= vbCrLf
        For Each col As DataColumn In dt.Columns
            lsStr &= col.ColumnName & " "
        Next
        lsStr &= vbCrLf
        For Each Row As DataRow In dt.Rows
            For Each col As DataColumn In dt.Columns
                lsStr &= Row(col).ToString() & " "
            Next

            lsStr &= vbCrLf
        Next
        Return lsStr
    End Function
End Class
