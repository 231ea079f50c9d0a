' Calls the API as the start serves it, at the address that ./start.sh passes in API_URL.
Module Api
    Private ReadOnly Url As String = Environment.GetEnvironmentVariable("API_URL")
    ' The default of src's setting AppGUID.
    Private Const AppGUID As String = "F4BCAC98-3E55-4ECB-A6C5-BD40C369ED69"

    ' The AppID that the stored procedures ask of user 0 today.
    Function AppID() As String
        Return Crypto.SHA512($"{AppGUID}-000000000-{StrReverse(Date.Now.ToString("yyyyMMdd"))}")
    End Function

    Private Function Client() As Net.WebClient
        Return New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
    End Function

    Function GetText(query As String) As String
        Return Client().DownloadString(Url & "?" & query)
    End Function

    Function GetJson(query As String) As JObject
        Return JObject.Parse(GetText(query))
    End Function

    Function PostForm(query As String, Optional field As String = Nothing, Optional value As String = Nothing) As JObject
        Dim form As New Specialized.NameValueCollection From {{"AppID", AppID()}}
        If field IsNot Nothing Then form.Add(field, value)
        Return JObject.Parse(Text.Encoding.UTF8.GetString(Client().UploadValues(Url & "?" & query, form)))
    End Function

    ' Asserts that the answer succeeded (showing its message if not) and holds exactly one row.
    Function OnlyRow(answer As JObject) As JToken
        Assert.True(answer.Value(Of Boolean)("Successed"), answer.Value(Of String)("Message"))
        Return Assert.Single(answer("Result"))
    End Function

    Function PostJson(query As String, json As String) As JObject
        Dim web = Client()
        web.Headers(Net.HttpRequestHeader.ContentType) = "application/json"
        Return JObject.Parse(web.UploadString(Url & "?" & query, json))
    End Function
End Module
