''' <summary>
''' Fills a data-bound grid with computer detail rows on load, saves edited rows back through the
''' table adapter, and opens another form as a maximized child.
''' </summary>
Public Class View_Computers

    Private Sub View_Computers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ComputerDetTableAdapter.Fill(Me.BrataVoDataSet4.ComputerDet)
    End Sub

    Private Sub UpdateComputers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The grid leaves an edited row pending until the row is left: end its edit first.
        Me.ComputerDetBindingSource.EndEdit()
        If Me.BrataVoDataSet4.HasChanges = True Then
            ' Update writes only rows whose state is added, modified or deleted in this one table.
            Me.ComputerDetTableAdapter.Update(Me.BrataVoDataSet4.ComputerDet)
            MsgBox("Updated Successfully")
        Else
            MsgBox("Nothing TO Update")

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' MdiParent must be set before Show so the form opens inside Form1's MDI area instead of
        ' as a separate window.
        AllCom.MdiParent = Form1
        AllCom.Show()
        AllCom.WindowState = FormWindowState.Maximized

    End Sub

End Class
