Partial Class Quran_Main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
