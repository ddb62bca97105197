Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
