'The ticket report that corte.IMPRIME_TIK fills with @code, @user, @monto, @nota and @titulo.
Public Class Cierre
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
