''' <summary>
''' Displays the computer details data in a Crystal report viewer and lets the user export that
''' report to Excel, Word, PDF or HTML files. The Load handler fills a dataset from the ComputerDet
''' table and binds it to the shared report object, which every export handler then writes out. The
''' four export handlers share one save dialog and follow the same steps: reset the file name and
''' filter, show the dialog, export on OK, then confirm.
''' </summary>
Public Class HDDVISE
    ''' <summary>
    ''' Shared report instance: Load binds data to it, and each export writes out whatever data that
    ''' binding holds.
    ''' </summary>
    Dim cry As New HDDViseReport
    Private Sub HDDVISE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New BrataVoDataSet4
        Dim da As New BrataVoDataSet4TableAdapters.ComputerDetTableAdapter
        ' Rows must be in ComputerDet before SetDataSource, so the report and any later export
        ' include them.
        da.Fill(ds.ComputerDet)
        cry.SetDataSource(ds)
        Me.CrystalReportViewer1.ReportSource = cry
        Me.CrystalReportViewer1.Zoom(70)
    End Sub
    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click
        With exportDialog
            ' Day, month and year are unpadded integers, so a day of 5 and a month of 3 give "5-3"
            ' in the name.
            .FileName = "HDD Vise Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Excel Format |*.xls"
        End With
        ' Export and confirmation happen only on OK; cancelling writes no file and shows no
        ' message.
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            cry.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Excel, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To Excel")
        End If
    End Sub
    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With exportDialog
            .FileName = "HDD Vise Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            ' The dialog is shared, so each handler must reset both the filter and the name before
            ' showing it.
            .Filter = "Word Format |*.doc"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The export format must match the filter's extension, or the file gets a misleading
            ' type.
            cry.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.WordForWindows, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To Ms Word")
        End If
    End Sub
    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With exportDialog
            .FileName = "HDD Vise Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "PDF Format |*.pdf"

        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            cry.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To PDF")
        End If
    End Sub
    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click
        With exportDialog
            .FileName = "HDD Vise Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "HTML Format |*.htm"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' HTML40 matches the .htm filter above.
            cry.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.HTML40, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To HTML")
        End If
    End Sub
End Class
