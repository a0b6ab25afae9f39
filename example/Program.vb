''' <summary>
''' Builds one row of each view type with the same values, then uses reflection to print each row's
''' type name and every public property with its value.
''' </summary>
Module Program
    Sub Main()
        Dim detail As New DetailComponetsView0402 With {.Parent = "P-100", .SkuArticulo = "A-1", .SkuComponente = "C-7", .QUANTITY_I = 2.5D, .CURRCOST = 4.2D}
        Dim item As New ItemComponentsView0420 With {.Parent = "P-100", .SkuArticulo = "A-1", .SkuComponente = "C-7", .QUANTITY_I = 2.5D, .CURRCOST = 4.2D}
        For Each row As Object In {detail, item}
            Console.WriteLine(row.GetType().Name)
            For Each p In row.GetType().GetProperties()
                ' Properties that are never set, such as RESULT on the item row, print as Nothing.
                ' On the detail row they print as 0.
                Console.WriteLine($"  {p.Name} = {If(p.GetValue(row), "Nothing")}")
            Next
        Next
    End Sub
End Module
