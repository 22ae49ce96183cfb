Imports ElleRia
Imports Xunit

Public Class MJIH00201Tests

    <Fact>
    Public Sub TextDataHoldsTheNumberedTable()
        Dim records = New MJIH00201().TextData.Split("/"c)
        Assert.Equal(286, records.Length)
        ' Every record must split into nine comma fields, and its first field must equal its
        ' 1-based position, so records(3) starts with "4".
        For i As Integer = 0 To records.Length - 1
            Dim fields = records(i).Split(","c)
            Assert.Equal(9, fields.Length)
            Assert.Equal(CStr(i + 1), fields(0))
        Next
        Assert.Equal("MJ090002", records(3).Split(","c)(1))
    End Sub

End Class
