''' <summary>
''' The production report (Crystal). Its layout is the file Reporte\CrpProduccion.rpt beside the
''' program, which Frm_GenerarInformeProduccion.Imprimir loads into it.
''' </summary>
Public Class CrpProduccion
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

End Class
