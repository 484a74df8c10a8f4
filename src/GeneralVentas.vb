''' <summary>
''' Public class with no members; its instances hold no state or behavior.
''' </summary>
Public Class GeneralVentas

End Class
