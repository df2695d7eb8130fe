' Loads the ComputerDet table into a typed dataset, binds it to one report instance and shows it
' in the form's viewer. Four export handlers then write that same report instance to disk as
' Excel, Word, PDF or HTML through a shared save dialog. Each export proposes a file name built
' from today's date. Exports rely on the load handler having already set the report's data source.
Imports CrystalDecisions.CrystalReports.Engine
Imports Asset_Manager.BrataVoDataSet4
Imports Asset_Manager.BrataVoDataSet4TableAdapters
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports CrystalDecisions.ReportSource

Public Class Ramvise
    ''' <summary>
    ''' Shared by the load handler and every export handler, so each export writes the data bound at
    ''' load time.
    ''' </summary>
    Dim cry As New RamViseReport
    Private Sub Ramvise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New BrataVoDataSet4
        Dim ada As New ComputerDetTableAdapter
        ' Fills every row the adapter's query returns; no filter is applied here.
        ada.Fill(ds.ComputerDet)
        cry.SetDataSource(ds)
        ' The data source is set before the report is handed to the viewer, so the viewer renders
        ' the filled data.
        CrystalReportViewer1.ReportSource = cry
        CrystalReportViewer1.Zoom(70)
    End Sub

    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click
        With exportDialog
            ' Day and month are not zero-padded: day 5 of month 3 yields a name ending in 5-3- and
            ' the four-digit year.
            .FileName = "Ram Vise Report As Per on " & DateTime.Now.Date.Day & "-" & DateTime.Now.Date.Month & "-" & DateTime.Now.Year
            .Filter = "Excel Format |*.xls"
        End With

        ' Cancelling the dialog skips both the export and the success message.
        If (exportDialog.ShowDialog = Windows.Forms.DialogResult.OK) Then
            cry.ExportToDisk(ExportFormatType.Excel, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To Excel")
        End If
    End Sub

    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With exportDialog
            .FileName = "Ram Vise Report As Per on " & DateTime.Now.Date.Day & "-" & DateTime.Now.Date.Month & "-" & DateTime.Now.Year
            .Filter = "Word Format |*.doc"
        End With

        If (exportDialog.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' The message box appears only once ExportToDisk has returned without throwing.
            cry.ExportToDisk(ExportFormatType.WordForWindows, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To Ms Word")
        End If
    End Sub

    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With exportDialog
            .FileName = "Ram Vise Report As Per on " & DateTime.Now.Date.Day & "-" & DateTime.Now.Date.Month & "-" & DateTime.Now.Year
            .Filter = "PDF Format |*.pdf"
        End With

        If (exportDialog.ShowDialog = Windows.Forms.DialogResult.OK) Then
            cry.ExportToDisk(ExportFormatType.PortableDocFormat, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To PDF")
        End If
    End Sub

    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click
        With exportDialog
            .FileName = "Ram Vise Report As Per on " & DateTime.Now.Date.Day & "-" & DateTime.Now.Date.Month & "-" & DateTime.Now.Year
            .Filter = "HTML Format |*.htm"
        End With

        If (exportDialog.ShowDialog = Windows.Forms.DialogResult.OK) Then
            cry.ExportToDisk(ExportFormatType.HTML40, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To HTML")
        End If
    End Sub
End Class
