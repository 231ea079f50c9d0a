' The procedures are those of stubs/SqlServer/demo.sql: sp_1000 lists the items, sp_1001 adds them.
Public Class ProcedureTests
    <Fact>
    Public Sub AFormPostListsTheRowsItNames()
        ' PostForm always sends today's AppID. Adding Name makes sp_1000 list only rows with that
        ' name. OnlyRow then requires a successful answer with exactly one row, here the seeded
        ' Pencil with Qty 25.
        Dim row = OnlyRow(PostForm("p=1000", "Name", "Pencil"))
        Assert.Equal("Pencil", row.Value(Of String)("Name"))
        Assert.Equal(25, row.Value(Of Integer)("Qty"))
    End Sub

    <Fact>
    Public Sub AFormPostOfTheAppIDAloneListsAllRows()
        ' With no Name field, sp_1000 applies no filter, so both seeded items must appear among
        ' the rows.
        Dim answer = PostForm("p=1000")
        Assert.True(answer.Value(Of Boolean)("Successed"), answer.Value(Of String)("Message"))
        Dim names = answer("Result").Select(Function(row) row.Value(Of String)("Name"))
        Assert.Contains("Pen", names)
        Assert.Contains("Pencil", names)
    End Sub

    <Fact>
    Public Sub AJsonPostAddsRowsAndAnswersTheNewId()
        ' A fresh tag gives each run's names their own value, so the lookups below find exactly
        ' the rows this call added, however often the tests ran before.
        Dim tag = Guid.NewGuid().ToString("N")
        Dim answer = PostJson("p=1001&AppID=" & AppID(), "{""Item"": [{""Name"": ""Ink " & tag & """, ""Qty"": 4}, {""Name"": ""საშლელი " & tag & """, ""Qty"": 7}]}")
        Dim id = OnlyRow(answer).Value(Of Integer)("ID")
        ' The Georgian name checks that non-ASCII text survives the trip to the database and back.
        Dim row = Assert.Single(PostForm("p=1000", "Name", "საშლელი " & tag)("Result"))
        Assert.Equal(id, row.Value(Of Integer)("ID"))
        Assert.Equal(7, row.Value(Of Integer)("Qty"))
        ' The answered ID is the last item's, and the first item must hold the ID one below it.
        Assert.Equal(id - 1, Assert.Single(PostForm("p=1000", "Name", "Ink " & tag)("Result")).Value(Of Integer)("ID"))
    End Sub

    <Fact>
    Public Sub AMissingProcedureAnswersTheDatabaseError()
        ' No sp_4242 exists, so the database's own error text reaches Message.
        Dim answer = GetJson("p=4242&AppID=" & AppID())
        Assert.False(answer.Value(Of Boolean)("Successed"))
        Assert.Contains("sp_4242 does not exist", answer.Value(Of String)("Message"))
    End Sub

    <Fact>
    Public Sub ACallWithoutAValidAppIDIsRefused()
        Dim answer = GetJson("p=1000")
        Assert.False(answer.Value(Of Boolean)("Successed"))
        Assert.Equal("AppID is not valid", answer.Value(Of String)("Message"))
    End Sub
End Class
