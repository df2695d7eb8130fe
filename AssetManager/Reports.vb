' The report classes were generated from .rpt designs that are not in the tree; each stands here
' as a placeholder for its design, inheriting the Crystal Reports stand-in's ReportClass: the rows
' its design selects, and the field it groups on, are all it keeps of that design.
Imports CrystalDecisions.CrystalReports.Engine

Public Class AllComputers
    Inherits ReportClass
End Class

Public Class SoftReport
    Inherits ReportClass
End Class

Public Class HDDViseReport
    Inherits ReportClass

    Public Sub New()
        GroupField = "{ComputerDet.HDD}"
    End Sub
End Class

Public Class LabViseReport
    Inherits ReportClass

    Public Sub New()
        GroupField = "{ComputerDet.LabName}"
    End Sub
End Class

Public Class RamViseReport
    Inherits ReportClass

    Public Sub New()
        GroupField = "{ComputerDet.Ram}"
    End Sub
End Class

Public Class RentalReport
    Inherits ReportClass

    Public Sub New()
        RecordSelectionFormula = "{ComputerDet.Type} = ""Rental"""
    End Sub
End Class

Public Class OwnedReport
    Inherits ReportClass

    Public Sub New()
        RecordSelectionFormula = "{ComputerDet.Type} = ""Owned"""
    End Sub
End Class
