' Shows a report of software details in a viewer and lets the user export it to Excel, Word, PDF
' or HTML. Load fills a dataset from the database and binds it to one class-level report object.
' Each export button reuses that same report, suggests a file name based on today's date, limits
' the save dialog to one extension, and writes the file only if the dialog returns OK.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class AllSoft
    ''' <summary>
    ''' The viewer and every export handler share this one report instance, so exports write
    ''' whatever data Load bound to it.
    ''' </summary>
    Dim cry As New SoftReport
    Private Sub AllSoft_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objda As BrataVoDataSet3TableAdapters.SoftwareDetailsTableAdapter
        Dim objds As New BrataVoDataSet3
        objda = New BrataVoDataSet3TableAdapters.SoftwareDetailsTableAdapter
        ' The table must be filled before SetDataSource so that the report is bound to populated
        ' rows.
        objda.Fill(objds.SoftwareDetails)
        cry.SetDataSource(objds)
        CrystalReportViewer1.ReportSource = cry
        CrystalReportViewer1.Zoom(70)
    End Sub

    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click
        With exportDialog
            ' Day and month are not zero-padded: day 5 of month 3 gives "5-3-" followed by the
            ' year.
            .FileName = "Software Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Excel Format |*.xls"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Cancelling the dialog skips the export. The success message appears only after
            ' ExportToDisk returns without throwing.
            cry.ExportToDisk(ExportFormatType.Excel, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To Excel")
        End If
    End Sub

    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With exportDialog
            .FileName = "Software Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Word Format |*.doc"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same flow as the Excel export, but the output format is Word.
            cry.ExportToDisk(ExportFormatType.WordForWindows, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To Ms Word")
        End If
    End Sub

    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With exportDialog
            .FileName = "Software Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "PDF Format |*.pdf"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            cry.ExportToDisk(ExportFormatType.PortableDocFormat, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To PDF")
        End If
    End Sub

    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click
        With exportDialog
            .FileName = "Software Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "HTML Format |*.htm"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The HTML40 format matches the .htm filter set above.
            cry.ExportToDisk(ExportFormatType.HTML40, exportDialog.FileName)
            MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To HTML")
        End If
    End Sub
End Class
