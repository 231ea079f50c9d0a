''' <summary>
''' Checks the server-check call p=0 as JSON and as XML, and checks that other calls below 1000
''' succeed with a null Result. Three tests call the running API without an AppID. The other two run
''' clsResult.ToXml and Crypto locally.
''' </summary>
Public Class ServerCheckTests
    <Fact>
    Public Sub AnswersServerTimeAndConnectionInJson()
        Dim row = OnlyRow(GetJson("p=0"))
        Assert.True(Date.TryParse(row.Value(Of String)("ServerTime"), Nothing))
        Assert.StartsWith("Data Source=", row.Value(Of String)("ConnectionString"))
    End Sub

    <Fact>
    Public Sub AnswersTheSameRowInXml()
        Dim answer = XDocument.Parse(GetText("p=0&y=xml")).Root
        Assert.Equal("clsResult", answer.Name.LocalName)
        Assert.Equal("true", answer.Element("Successed").Value)
        Dim row = Assert.Single(answer.Descendants("QueryResult"))
        Assert.True(Date.TryParse(row.Element("ServerTime").Value, Nothing))
        Assert.StartsWith("Data Source=", row.Element("ConnectionString").Value)
    End Sub

    <Fact>
    Public Sub AnXmlAnswerThatCannotBeWrittenSaysWhy()
        ' The DataTable is left without a name, which XML serialization of a DataTable cannot
        ' handle. ToXml must then answer a failed result whose message mentions XML instead of
        ' throwing.
        Dim table As New Data.DataTable()
        table.Columns.Add("Name")
        table.Rows.Add("Pen")
        Dim answer = XDocument.Parse(New clsResult With {.Successed = True, .Result = table}.ToXml).Root
        Assert.Equal("false", answer.Element("Successed").Value)
        Assert.Contains("XML", answer.Element("Message").Value)
    End Sub

    <Fact>
    Public Sub OtherProceduresBelow1000AnswerNoResult()
        ' Neither call carries an AppID, yet each must succeed with a JSON null Result rather than
        ' an empty list.
        For Each query In {"p=101", "p=500"}
            Dim answer = GetJson(query)
            Assert.True(answer.Value(Of Boolean)("Successed"))
            Assert.Equal(JTokenType.Null, answer("Result").Type)
        Next
    End Sub

    <Fact>
    Public Sub CryptoTokensRoundTripAndOthersDecryptToEmpty()
        Dim token = Crypto.psEncrypt("u=12&o=345")
        ' The token must contain none of '/', '+' or '='.
        Assert.DoesNotMatch("[/+=]", token)
        Assert.Equal("u=12&o=345", Crypto.psDecrypt(token))
        ' Text that is not a token decrypts to the empty string instead of raising an error.
        Assert.Equal(String.Empty, Crypto.psDecrypt("not a token"))
    End Sub
End Class
