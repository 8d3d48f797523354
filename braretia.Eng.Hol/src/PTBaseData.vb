''' <summary>
''' One exchanger size, one row of Data\PTBaseData.csv (the header names the members). Lengths in
''' mm, weights in kg per packet at 100 and 200 mm packet width, prices per unit and per metre width.
''' </summary>
Public Class PTBaseData
    Public Property Family As String
    Public Property Size As String
    Public Property Type As Integer
    Public Property DimA As Integer
    Public Property DimB As Integer
    Public Property DimC As Integer
    Public Property DimE As Integer
    Public Property DimF As Integer
    Public Property DimM As Integer
    Public Property FactorDP As Double
    Public Property HolmEdge As Double
    Public Property HolmWidth As Double
    Public Property FoilSize As Double
    Public Property EdgeT5 As Double
    Public Property EdgeT7 As Double
    Public Property DiagBlock As Double
    Public Property PlateType As Double
    Public Property PlateDistNom As Double
    Public Property PlateDistCor As Double
    Public Property MaxCubeT12 As Double
    Public Property EtaCor As Double
    Public Property KgAt100 As Double
    Public Property KgAt200 As Double
    Public Property PriceBase As Double
    Public Property PricePerM As Double
End Class
