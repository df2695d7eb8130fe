' Shows a report of every computer record and lets the user save it to Excel, Word, PDF or HTML.
' On load, a new dataset's ComputerDet table is filled through its table adapter, bound to one
' AllComputers report instance and shown in the viewer. Each export handler reuses that same
' instance, so exports contain the rows loaded when the form opened. The export handlers differ
' only in file filter and export format.
Imports Asset_Manager.BrataVoDataSet4
Imports Asset_Manager.BrataVoDataSet4TableAdapters
Public Class AllCom
    ''' <summary>
    ''' Shared by the load handler and every export handler; exports depend on the data source set
    ''' during load.
    ''' </summary>
    Dim cry As New AllComputers
    Private Sub AllCom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New Asset_Manager.BrataVoDataSet4
        Dim da As New ComputerDetTableAdapter
        ' Filled before binding so the report receives the table's rows.
        da.Fill(ds.ComputerDet)
        cry.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = cry
        CrystalReportViewer1.Zoom(70)
    End Sub

    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click
        With exportDialog
            ' Hyphen-joined day, month and year without zero padding; the dialog is shared, so
            ' name and filter are reset on each click.
            .FileName = "All Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Excel Format |*.xls"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Reached only on OK; cancelling writes nothing and shows no message.
            cry.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.Excel, exportDialog.FileName)
            MsgBox("Exported Successfully", vbOKOnly, "Exported To Excel")
        End If
    End Sub
    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With exportDialog
            .FileName = "All Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "Word Format |*.doc"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same flow as the Excel export, producing a Word document.
            cry.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.WordForWindows, exportDialog.FileName)
            MsgBox("Exported Successfully", vbOKOnly, "Exported To Ms Word")
        End If
    End Sub
    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With exportDialog
            .FileName = "All Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "PDF Format |*.pdf"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            cry.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat, exportDialog.FileName)
            MsgBox("Exported Successfully", vbOKOnly, "Exported To PDF")
        End If
    End Sub
    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click
        With exportDialog
            .FileName = "All Computer Report As Per on " & Date.Now.Date.Day & "-" & Date.Now.Date.Month & "-" & Date.Now.Year
            .Filter = "HTML Format |*.htm"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' HTML40 writes the report as HTML 4.0.
            cry.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.HTML40, exportDialog.FileName)
            MsgBox("Exported Successfully", vbOKOnly, "Exported To HTML")
        End If
    End Sub
End Class
