' Loads the computer detail rows into a typed dataset when the form opens, binds them to a Crystal
' report and shows it in the viewer. Four button handlers then export that same report object to
' Excel, Word, PDF or HTML through one shared save dialog. The load handler must run before any
' export, because it is where the report gets its data source.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Public Class LabVise
    ''' <summary>
    ''' Report instance shared by the load handler and all four export handlers, so every export
    ''' writes the data bound at load time.
    ''' </summary>
    Dim cry As New LabViseReport
    Private Sub LabVise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ds As New BrataVoDataSet4
        Dim oAdap As New BrataVoDataSet4TableAdapters.ComputerDetTableAdapter
        ' Only the ComputerDet table is filled; the report sees no rows in any other table of the
        ' dataset.
        oAdap.Fill(ds.ComputerDet)
        ' The data source is set before the report is given to the viewer, so the viewer renders
        ' with rows already bound.
        cry.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = cry
        CrystalReportViewer1.Zoom(70)
    End Sub
    Private Sub exExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exExport.Click

        With Me.exportDialog
            ' Day and month are not zero-padded, so single-digit values appear without a leading
            ' zero.
            .FileName = "Lab Vise Report As Per on " & System.DateTime.Now.Date.Day & "-" & System.DateTime.Now.Date.Month & "-" & System.DateTime.Now.Year
            .Filter = "Excel Format |*.xls"
        End With
        ' Cancelling the dialog skips both the export and the message.
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            With cry

                ' No exception is caught here, so the success message appears only after
                ' ExportToDisk returns.
                .ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.Excel, Me.exportDialog.FileName)
                MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To Excel")
            End With
        End If
    End Sub

    Private Sub docExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docExport.Click
        With Me.exportDialog
            .FileName = "Lab Vise Report As Per on " & System.DateTime.Now.Date.Day & "-" & System.DateTime.Now.Date.Month & "-" & System.DateTime.Now.Year
            ' Each handler replaces the filter because the dialog is shared and keeps the previous
            ' export's settings.
            .Filter = "Word Format |*.doc"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            With cry

                .ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.WordForWindows, Me.exportDialog.FileName)
                MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To Ms Word")
            End With

        End If
    End Sub

    Private Sub pdfExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfExport.Click
        With Me.exportDialog
            .FileName = "Lab Vise Report As Per on " & System.DateTime.Now.Date.Day & "-" & System.DateTime.Now.Date.Month & "-" & System.DateTime.Now.Year
            .Filter = "PDF Format |*.pdf"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            With cry

                .ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat, Me.exportDialog.FileName)
                MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To PDF")
            End With

        End If
    End Sub

    Private Sub htmlExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htmlExport.Click

        With Me.exportDialog
            .FileName = "Lab Vise Report As Per on " & System.DateTime.Now.Date.Day & "-" & System.DateTime.Now.Date.Month & "-" & System.DateTime.Now.Year
            .Filter = "HTML Format |*.htm"
        End With
        If exportDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            With cry

                ' HTML 4.0 is the format written.
                .ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.HTML40, Me.exportDialog.FileName)
                MsgBox("Exported Successfully", MsgBoxStyle.OkOnly, "Exported To HTML")
            End With

        End If
    End Sub

End Class
