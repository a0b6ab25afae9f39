''' <summary>
''' Holds one row pairing an article SKU with a component SKU, plus its quantity, unit, costs and
''' level values, with no logic of its own; RESULT, Nivel2 and Nivel3 are non-nullable here, so an
''' unset one reads as zero.
''' </summary>
Public Class DetailComponetsView0402
    Public Property Parent As String
    Public Property SkuArticulo As String
    Public Property SkuComponente As String
    Public Property ITEMDESC As String
    Public Property QUANTITY_I As Decimal?
    Public Property UOFM As String
    Public Property STNDCOST As Decimal
    Public Property CURRCOST As Decimal
    Public Property RESULT As Decimal
    Public Property Nivel1 As Short?
    Public Property Nivel2 As Integer
    Public Property Nivel3 As Integer
    Public Property Id As Long
    ''' <summary>
    ''' Necesarios para el BOM Cost Report para no llamar 3 query's
    ''' </summary>
    Public Property RBCost As Integer?
    Public Property FinalCost As Double?
End Class
