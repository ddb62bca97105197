Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
