' Holds the report's page header, detail and page footer sections as event-raising fields, and
' passes disposal straight to the ActiveReports base class.
Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " 変数宣言部 "

    ''' <summary>
    ''' WithEvents lets methods handle these sections' events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

#End Region

#Region " Disposeメソッドのオーバーライド "

    ''' <summary>
    ''' Passes the disposing flag on unchanged and releases nothing itself.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        '継承側で実装されたリソースの解放
        MyBase.Dispose(disposing)

    End Sub

#End Region

End Class
