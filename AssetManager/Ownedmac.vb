' Shows a report of owned computers and lets the user save it in other formats. On load, the form
' fills a dataset from the ComputerDet table adapter, binds it to one report instance and shows
' that report in the viewer. The four export handlers share the same dialog and report field, so
' each export writes the data that was bound at load time.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Public Class Ownedmac
    ''' <summary>
    ''' One report instance is shared by the load handler and every export handler, so an export
    ''' only has data after Load has bound it.
    ''' </summary>
    Dim cry As New OwnedReport
    Private Sub Ownedmac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsComputers As New BrataVoDataSet4
        Dim daComputers As New BrataVoDataSet4TableAdapters.ComputerDetTableAdapter
        daComputers.Fill(dsComputers.ComputerDet)
        ' The whole dataset is passed to the report, so it must be filled first or the report
        ' shows no rows.
        cry.SetDataSource(dsComputers)
        CrystalReportViewer1.ReportSource = cry
        CrystalReportViewer1.Zoom(70)
    End Sub

    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click
        With exportDialog
            ' The default name uses unpadded date parts: day 5 and month 3 give "...on 5-3-"
            ' followed by the year.
            .FileName = "Owned Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Date.Year
            .Filter = "Excel Format |*.xls"
        End With
        If exportDialog.ShowDialog = DialogResult.OK Then
            ' Nothing is written unless the user confirms; cancelling skips both the export and
            ' the message.
            cry.ExportToDisk(ExportFormatType.Excel, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To Excel")
        End If
    End Sub

    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With exportDialog
            .FileName = "Owned Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Date.Year
            .Filter = "Word Format |*.doc"
        End With
        If exportDialog.ShowDialog = DialogResult.OK Then
            ' Same flow as the Excel export, with only the format and filter changed.
            cry.ExportToDisk(ExportFormatType.WordForWindows, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To Ms Word")
        End If
    End Sub

    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With exportDialog
            .FileName = "Owned Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Date.Year
            .Filter = "PDF Format |*.pdf"
        End With
        If exportDialog.ShowDialog = DialogResult.OK Then
            cry.ExportToDisk(ExportFormatType.PortableDocFormat, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To PDF")
        End If
    End Sub

    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click
        With exportDialog
            .FileName = "Owned Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Date.Year
            .Filter = "HTML Format |*.htm"
        End With
        If exportDialog.ShowDialog = DialogResult.OK Then
            ' HTML40 writes the report as HTML to the chosen path.
            cry.ExportToDisk(ExportFormatType.HTML40, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To HTML")
        End If
    End Sub
End Class
