''' <summary>
''' Declares a public class whose body here holds no members or code.
''' </summary>
Public Class FarmaciasBDDataSet
End Class
