' Declares the class with no members of its own in this file.
Imports DevExpress.XtraReports.UI

Public Class GeneralFacturasIngresos

End Class
