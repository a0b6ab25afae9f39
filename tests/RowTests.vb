''' <summary>
''' Checks what each row type returns for RESULT, Nivel2 and Nivel3 when they are never set: zero on
''' the detail row, Nothing on the item row.
''' </summary>
Public Class RowTests
    <Fact>
    Public Sub DetailRowReadsUnsetResultAndNivelesAsZero()
        Dim row As New DetailComponetsView0402
        Assert.Equal(0D, row.RESULT)
        Assert.Equal(0, row.Nivel2)
        Assert.Equal(0, row.Nivel3)
    End Sub

    <Fact>
    Public Sub ItemRowKeepsUnsetResultApartFromZero()
        Dim row As New ItemComponentsView0420
        Assert.Null(row.RESULT)
        Assert.Null(row.Nivel2)
        Assert.Null(row.Nivel3)
        ' An explicit zero then reads back as 0, distinct from the unset Nothing.
        row.RESULT = 0D
        Assert.Equal(0D, row.RESULT)
    End Sub
End Class
