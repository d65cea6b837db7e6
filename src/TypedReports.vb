Imports CrystalDecisions.CrystalReports.Engine

''' <summary>The cheque in Arabic: CheckReport.rpt.</summary>
Public Class CheckReport
    Inherits ReportClass
End Class

''' <summary>The cheque in English: EnCheckReport.rpt.</summary>
Public Class EnCheckReport
    Inherits ReportClass
End Class

''' <summary>The customer list: CustomerInfo.rpt.</summary>
Public Class CustomerInfo
    Inherits ReportClass
End Class
