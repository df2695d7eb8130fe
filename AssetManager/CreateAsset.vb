' Adds an asset row and proposes its asset code and asset name from counts of existing assets.
' Loading fills the product and lab combo boxes into one shared DataSet. Each product change
' recounts that product's assets to get the next code, and each lab change recounts the
' product-and-lab pairs to get the next name. All queries share one command, adapter and
' connection held in fields, so each query sets its own command text and parameters first. Saving
' inserts the four fields and then reloads, so the next proposals count the new row.
Imports System.Data.OleDb

Public Class CreateAsset

    ''' <summary>
    ''' Shared by every query in the form, so its parameters and text must be reset before each use.
    ''' </summary>
    Dim com As New OleDbCommand
    Dim con As New OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    ''' <summary>
    ''' Holds the tables PRO, LAB, SER and ASNAME, filled by the methods below.
    ''' </summary>
    Dim ds As New DataSet
    Dim adap As New OleDbDataAdapter
    Dim asnames As String


    Private Sub AddNewAsset(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or, unlike OrElse, evaluates all four calls, so every field is checked even when an
        ' earlier one fails.
        If Vaildate(proname, ErrorProvider1, "Cannot Keep Product Name Blank") = False Or Vaildate(labName, ErrorProvider1, "Cannot Keep Lab Name Blank") = False Or Vaildate(AsSrno, ErrorProvider1, "Cannot Keep Asset Code Blank") = False Or Vaildate(AsName, ErrorProvider1, "Cannot Keep Asset Name Blank") = False Then
            Exit Sub
        End If
        Try
            con.Open()
            com.Connection = con

            ' OleDb parameters bind by position, so the values are added in the column order of
            ' asset: product, asset code, lab, asset name.
            com.CommandText = "insert into asset values(?,?,?,?)"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("?", proname.Text)
            com.Parameters.AddWithValue("?", AsSrno.Text)
            com.Parameters.AddWithValue("?", labName.Text)
            com.Parameters.AddWithValue("?", AsName.Text)
            com.ExecuteNonQuery()
            com.Parameters.Clear()
            MsgBox("Asset Added Successfully", MsgBoxStyle.OkOnly, "Added Successfully")
            ' Empties every table first, so reloading does not add the product and lab rows a
            ' second time.
            ds.Clear()
            CreateAsset_Load(sender, e)
            proname.SelectedIndex = -1
            ' Moving through -1 makes the index really change, so the product handler runs and
            ' counts the new row: after PC-03 is saved, the code becomes PC-04.
            proname.SelectedIndex = 0
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            MsgBox("Some Error Occurred " & vbCrLf & " Please Check Application Log", MsgBoxStyle.Critical, "ERROR")
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub proname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles proname.SelectedIndexChanged
        Call GenSerial()
        If ds.Tables("SER").Rows.Count = 0 Then
            AsSrno.Text = proname.Text & "-01"
        Else
            ' The count of existing assets for this product gives the next suffix in two digits, so
            ' two existing rows for product "PC" give "PC-03".
            AsSrno.Text = proname.Text & "-" & Format(ds.Tables("SER").Rows.Count + 1, "00")
        End If
        ' Once a lab has named the asset, another product names it anew.
        If AsName.Text <> "" Then labName_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        productdetails.asset = True
        productdetails.MdiParent = Form1
        Me.Close()
        productdetails.Show()
    End Sub
    ''' <summary>
    ''' Parameters are cleared because GenSerial and GenName leave theirs on the shared command.
    ''' </summary>
    Sub FillCombo()
        com.Parameters.Clear()
        com.CommandText = "select * from product"
        com.Connection = con
        adap.SelectCommand = com
        adap.Fill(ds, "PRO")
        com.CommandText = "select * from labdetails"
        com.Connection = con
        adap.SelectCommand = com
        adap.Fill(ds, "LAB")
        ' The display columns are chosen by position: the second column of labdetails and the
        ' first of product. They are set before the data sources, so the SelectedIndexChanged
        ' that binding raises already reads the names.
        labName.DisplayMember = ds.Tables("LAB").Columns(1).Caption
        labName.DataSource = ds.Tables("LAB")
        proname.DisplayMember = ds.Tables("PRO").Columns(0).Caption
        proname.DataSource = ds.Tables("PRO")
        If labName.Items.Count = 0 Then
            labName.SelectedIndex = -1
        Else
            labName.SelectedIndex = 0
        End If

        If proname.Items.Count = 0 Then
            proname.SelectedIndex = -1
        Else
            proname.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Only the row count of SER is read by the product handler.
    ''' </summary>
    Sub GenSerial()
        com.CommandText = "select * from asset where pro_name=?"
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", proname.Text)
        com.Connection = con
        adap.SelectCommand = com
        Try
            ' Before the first fill SER does not exist, so Clear throws and the empty Catch lets
            ' Fill create the table.
            ds.Tables("SER").Clear()
        Catch ex As Exception

        End Try
        adap.Fill(ds, "SER")

    End Sub
    Sub GenName()
        com.CommandText = "select * from asset where pro_name=? and LabName=?"
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", proname.Text)
        com.Parameters.AddWithValue("?", labName.Text)
        com.Connection = con
        adap.SelectCommand = com
        Try
            ds.Tables("ASNAME").Clear()
        Catch ex As Exception

        End Try
        adap.Fill(ds, "ASNAME")
    End Sub



    ''' <summary>
    ''' FillCombo must run first, because NoRec and the handlers read the PRO and LAB tables it
    ''' fills.
    ''' </summary>
    Private Sub CreateAsset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FillCombo()
        Call GenSerial()
        NoRec()
        If proname.SelectedIndex <> -1 Then
            proname.SelectedIndex = 0
        ElseIf proname.SelectedIndex = 0 Then
            proname.SelectedIndex = 1
            proname.SelectedIndex = 0
        End If
        ' Clears the name that the lab handler set during binding, so the product handler does not
        ' rebuild it until a lab is chosen again.
        AsName.Text = ""
    End Sub
    ''' <summary>
    ''' Either empty table disables the add button, each with its own message.
    ''' </summary>
    Sub NoRec()
        If ds.Tables("PRO").Rows.Count = 0 Then
            MsgBox("No Products In Products Table Cannot Add Asset", MsgBoxStyle.Critical, "No Products Available")
            Button1.Enabled = False

        End If
        If ds.Tables("LAB").Rows.Count = 0 Then
            MsgBox("No Lab Details In Database Cannot Add Asset", MsgBoxStyle.Critical, "No Products Available")
            Button1.Enabled = False
        End If
    End Sub

    
    ''' <summary>
    ''' The name is lab, product and a two-digit count: lab L1 and product PC with one existing row
    ''' give L1-PC-02.
    ''' </summary>
    Private Sub labName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labName.SelectedIndexChanged
        Call GenName()
        If ds.Tables("ASNAME").Rows.Count = 0 Then
            AsName.Text = labName.Text & "-" & proname.Text & "-01"
        Else
            AsName.Text = labName.Text & "-" & proname.Text & "-" & Format(ds.Tables("ASNAME").Rows.Count + 1, "00")
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without saving.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
