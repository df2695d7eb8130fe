' The report classes were generated from .rpt designs that are not in the tree; each stands here
' as a placeholder for its design, inheriting the Crystal Reports stand-in's ReportClass.
Imports CrystalDecisions.CrystalReports.Engine

Public Class AllComputers
    Inherits ReportClass
End Class

Public Class SoftReport
    Inherits ReportClass
End Class

Public Class HDDViseReport
    Inherits ReportClass
End Class

Public Class LabViseReport
    Inherits ReportClass
End Class

Public Class RamViseReport
    Inherits ReportClass
End Class

Public Class RentalReport
    Inherits ReportClass
End Class

Public Class OwnedReport
    Inherits ReportClass
End Class
