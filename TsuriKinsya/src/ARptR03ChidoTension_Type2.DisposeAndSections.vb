' Declares the page header, detail and page footer section fields of an ActiveReports report,
' WithEvents so handlers can attach, while Dispose simply defers to the base report.
Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
