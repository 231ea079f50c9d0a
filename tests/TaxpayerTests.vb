' The taxpayers are those of stubs/WayBills/WayBills.txt.
Public Class TaxpayerTests
    <Fact>
    Public Sub FindsAVatPayerByNumber()
        ' o carries the tax number. The data file marks this one as a VAT payer, so isPayer comes
        ' back as the text "True".
        Dim row = OnlyRow(GetJson("p=22&o=204567890"))
        Assert.Equal("204567890", row.Value(Of String)("ID"))
        Assert.Equal("შპს დემო ვაჭრობა", row.Value(Of String)("Name"))
        Assert.Equal("True", row.Value(Of String)("isPayer"))
    End Sub

    <Fact>
    Public Sub FindsAPersonByAPersonalNumberAsGiven()
        ' An 11-digit personal number is looked up as given and echoed unchanged, here for a
        ' non-payer.
        Dim row = OnlyRow(GetJson("p=22&o=01008012345"))
        Assert.Equal("01008012345", row.Value(Of String)("ID"))
        Assert.Equal("გიორგი ბერიძე", row.Value(Of String)("Name"))
        Assert.Equal("False", row.Value(Of String)("isPayer"))
    End Sub

    <Fact>
    Public Sub ANumberNotHeldIsNotFound()
        Dim answer = GetJson("p=22&o=111222333")
        Assert.False(answer.Value(Of Boolean)("Successed"))
        ' Only the message's end is fixed: the number in brackets, then the Georgian not-found
        ' text and "(name is null)".
        Assert.EndsWith("[111222333] ვერ მოიძებნა (name is null)", answer.Value(Of String)("Message"))
    End Sub
End Class
