Module Module1

    ' Check states (0 unchecked, 1 checked) of the ten "0/0" flavour boxes, as the recipe files
    ' write and read them.
    Public PGVGflavck1 As Integer
    Public PGVGflavck2 As Integer
    Public PGVGflavck3 As Integer
    Public PGVGflavck4 As Integer
    Public PGVGflavck5 As Integer
    Public PGVGflavck6 As Integer
    Public PGVGflavck7 As Integer
    Public PGVGflavck8 As Integer
    Public PGVGflavck9 As Integer
    Public PGVGflavck10 As Integer

    ' Grams per ml of nicotine base, PG, VG, water and flavour, multiplied into the grams column.
    ' Every recipe's companion file saves them, and the Grams window sets them.
    Public NicGrams As Double = 1.01
    Public PgGrams As Double = 1.036
    Public VgGrams As Double = 1.261
    Public WaterGrams As Double = 1
    Public FlavGrams As Double = 1

End Module
