''' <summary>
''' One ingredient row of Hammaddeler's table, its fields in the order of DataGridView1's columns 0 to 42.
''' </summary>
Public Structure Hammadde
    Public sec As Boolean
    Public hammaddeadı, enaz, encok, vermix, fiyat, km, hp, pdin, pdie, pdia, ufl, ufv, rsd, uel, hy, hs, ndf, adf, lignin, hk As String
    Public caaps, paaps, mg, k, na, cl, s, sinif, mahiyeti, nisasta, lydpdie, metpdie, nfc As String
    Public yeni1, yeni2, yeni3, yeni4, yeni5, yeni6, yeni7, yeni8, yeni9 As String
End Structure
