''' <summary>
''' Carries the same fields as DetailComponetsView0402, but RESULT, Nivel2 and Nivel3 are nullable,
''' so a missing value stays Nothing instead of becoming zero; only STNDCOST, CURRCOST and Id fall
''' back to zero when unset.
''' </summary>
Public Class ItemComponentsView0420
    Public Property SkuArticulo As String
    Public Property SkuComponente As String
    Public Property ITEMDESC As String
    Public Property QUANTITY_I As Decimal?
    Public Property UOFM As String
    Public Property STNDCOST As Decimal
    Public Property CURRCOST As Decimal
    Public Property RESULT As Decimal?
    Public Property Nivel1 As Short?
    Public Property Nivel2 As Integer?
    Public Property Nivel3 As Integer?
    Public Property Parent As String
    Public Property Id As Long
    ''' <summary>
    ''' Necesarios para el BOM Cost Report para no llamar 3 query's
    ''' </summary>
    Public Property RBCost As Integer?
    Public Property FinalCost As Double?
End Class
