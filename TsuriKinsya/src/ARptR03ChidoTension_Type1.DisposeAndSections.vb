' Declares the report's page header, detail and page footer sections with event binding, and
' passes disposal straight to the ActiveReports base class.
Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        MyBase.Dispose(disposing)

    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
