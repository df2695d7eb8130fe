' Loads the ComputerDet table into a typed dataset, binds it to a single report object, and shows
' that report in the viewer at 70% zoom when the form opens. Four export buttons reuse one save
' dialog. Each button presets the dialog with a date-stamped name and one format filter, then
' writes the same report object to the chosen path.
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared

Public Class Rentalmac
    ''' <summary>
    ''' Created once per form, so Load and every export handler work on this same instance and its
    ''' bound data.
    ''' </summary>
    Dim cry As New RentalReport

    Private Sub Rentalmac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New BrataVoDataSet4
        Dim da As New BrataVoDataSet4TableAdapters.ComputerDetTableAdapter
        ' The report only sees rows this fill places in ComputerDet; later exports do not refill
        ' it.
        da.Fill(ds.ComputerDet)
        cry.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = cry
        CrystalReportViewer1.Zoom(70)
    End Sub

    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click
        With exportDialog
            ' Day and month are not zero-padded, so the fifth of March gives "5-3-" before the
            ' year.
            .FileName = "Rental Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Excel Format |*.xls"
        End With
        ' On cancel nothing is written and no message appears.
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' FileName now holds the path the user picked, replacing the preset name.
            cry.ExportToDisk(ExportFormatType.Excel, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To Excel")
        End If
    End Sub

    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With exportDialog
            .FileName = "Rental Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Word Format |*.doc"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            cry.ExportToDisk(ExportFormatType.WordForWindows, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To Ms Word")
        End If
    End Sub

    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With exportDialog
            .FileName = "Rental Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "PDF Format |*.pdf"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            cry.ExportToDisk(ExportFormatType.PortableDocFormat, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To PDF")
        End If
    End Sub

    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click
        With exportDialog
            .FileName = "Rental Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "HTML Format |*.htm"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The ".htm" filter only steers the dialog; ExportToDisk writes to whatever path was
            ' returned.
            cry.ExportToDisk(ExportFormatType.HTML40, exportDialog.FileName)
            MsgBox("Exported Successfully", , "Exported To HTML")
        End If
    End Sub
End Class
