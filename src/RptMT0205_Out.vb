Imports DataDynamics.ActiveReports

''' <summary>
''' 発注一覧の帳票
''' </summary>
Public Class RptMT0205_Out
    Inherits ActiveReport

End Class
