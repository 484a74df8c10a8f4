Partial Class VerTablas
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
