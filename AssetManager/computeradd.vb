' Records a new computer in the computerdet table of a Jet database through a Windows form. On
' load it clears the shared DataSet, proposes the next ID from the row count, binds the lab list
' and, for the "Rental" kind, the vendor list, then loads processor suggestions from the text file
' auto.db. Type must be set to "Rental" or "Owned" before the form loads, since both Load and the
' Add handler branch on it. Adding validates the fields with chError, turns yes/no boxes into 1 or
' 0, inserts eleven positional parameters, appends the processor name to auto.db and reruns Load
' to reset the form.
Imports System.ComponentModel
Public Class ComputerAdd
    ''' <summary>
    ''' One command, adapter and DataSet serve every query, so each method resets CommandText and
    ''' Connection before using them.
    ''' </summary>
    Dim com As New System.Data.OleDb.OleDbCommand
    Dim con As New System.Data.OleDb.OleDbConnection("provider=Microsoft.jet.oledb.4.0;user id=Admin;password=;data source=bratavo.ddb")
    Dim ds As New System.Data.DataSet
    Dim adap As New System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Set by the caller; any other value leaves the title, typ and vendor panel as designed, and
    ''' saving then treats the machine as non-rental with vendor "N.A".
    ''' </summary>
    Public Type As String
    Dim str As String
    ''' <summary>
    ''' Each holds 1 when its box reads "Yes" and 0 otherwise, the form stored in the table.
    ''' </summary>
    Dim cd, dvd, flp As Integer
    Dim ram, hdd As String
    Dim vens As String
    Public Sub getLab()
        com.CommandText = "select * from LabDetails"
        com.Connection = con
        adap.SelectCommand = com
        adap.Fill(ds, "LNAME")
        LabName.DataSource = ds.Tables("LNAME")
        ' Lists labs by their second column (index 1).
        LabName.DisplayMember = ds.Tables("LNAME").Columns(1).Caption
    End Sub
    Public Sub GenID()
        com.CommandText = "select * from computerdet"
        com.Connection = con
        adap.SelectCommand = com
        adap.Fill(ds, "COM")
        ' An empty table gives "TELVOMEX-01".
        If ds.Tables("COM").Rows.Count = 0 Then
            PcId.Text = "TELVOMEX-01"
        Else
            ' The next number in two digits, so 5 existing rows give "TELVOMEX-06".
            PcId.Text = "TELVOMEX-" & Format(ds.Tables("COM").Rows.Count + 1, "00")
        End If
    End Sub
    Public Sub GetVendor()
        com.CommandText = "select * from vendordet"
        com.Connection = con
        adap.SelectCommand = com
        adap.Fill(ds, "VEN")
        venname.DataSource = ds.Tables("VEN")
        ' Vendors are shown by their first column.
        venname.DisplayMember = ds.Tables("VEN").Columns(0).Caption
        If venname.Items.Count = 0 Then
            ' With no vendor a rental cannot be saved, so the worker reports this and closes the
            ' form.
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Private Sub ComputerAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill appends rows to existing tables, so without this a reload after 5 saved machines
        ' would count 5 + 6 = 11 rows and propose "TELVOMEX-12".
        ds.Clear()
        GenID()
        getLab()
        If Type = "Rental" Then
            Me.Text = "Add New Rental Computer"
            typ.Text = Type
            GetVendor()
            venD.Visible = True
        ElseIf Type = "Owned" Then
            Me.Text = "Add New Owned Computer"
            typ.Text = Type
            venD.Visible = False
        End If
        Me.Label1.Text = Me.Text
        ' Each line of auto.db becomes an autocomplete entry for prolist; AddCom appends to this
        ' file after every insert, so earlier processor names come back as suggestions.
        Dim rd As New System.IO.StreamReader("auto.db")
        Dim names As New AutoCompleteStringCollection
        Do
            str = rd.ReadLine
            names.Add(str)
        Loop Until rd.EndOfStream
        rd.Dispose()
        prolist.AutoCompleteCustomSource = names
        ' Blanking the fields and setting indexes to -1 makes chError flag them until the user
        ' chooses again; this is also how the form clears after a save.
        oth.Text = ""
        HDoth.Text = ""
        ComName.Text = ""
        prolist.Text = ""
        Ramc.SelectedIndex = -1
        hddc.SelectedIndex = -1
        LabName.SelectedIndex = -1
        dvdrom.SelectedIndex = -1
        cdRom.SelectedIndex = -1
        fDriv.SelectedIndex = -1
    End Sub

    Private Sub RamCh(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ramc.SelectedIndexChanged
        ' "Other" reveals the free-text box for a custom RAM size.
        If Ramc.Text = "Other" Then
            oth.Visible = True
            oth.Focus()
        Else
            oth.Visible = False
        End If
    End Sub

    Private Sub HDDCh(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hddc.SelectedIndexChanged
        If hddc.Text = "Other" Then
            HDoth.Visible = True
            HDoth.Focus()
        Else
            HDoth.Visible = False
        End If
    End Sub

    Private Sub oth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oth.Leave
        If sender.TextLength <> 0 Then
            ' "512MB" passes, "512" shows the message and keeps focus in the box; empty text is
            ' let through here and stopped later in AddCom.
            If Not oth.Text.Contains("MB") And Not oth.Text.Contains("GB") Then
                MsgBox("Required MB or GB", MsgBoxStyle.Critical, "Not Proper Memory Format")
                sender.focus()
            End If
        End If
    End Sub

    Private Sub oth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oth.TextChanged
        ' While custom text is present the list stays locked on "Other", so AddCom reads the typed
        ' value.
        If oth.TextLength = 0 Then
            Ramc.Enabled = True
        Else
            Ramc.Enabled = False
        End If
    End Sub

    Private Sub HDoth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HDoth.Leave
        If sender.textlength <> 0 Then
            ' Disk sizes accept only "GB", unlike RAM.
            If Not HDoth.Text.Contains("GB") Then
                MsgBox("Required GB", MsgBoxStyle.Critical, "Not Proper Memory Format")
                sender.focus()
            End If
        End If
    End Sub

    Private Sub HDoth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HDoth.TextChanged
        If HDoth.TextLength = 0 Then
            hddc.Enabled = True
        Else
            hddc.Enabled = False
        End If
    End Sub

    Private Sub AddCom(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Type = "Rental" Then
            vens = venname.Text
            If vens = "" Then
                MsgBox("Please Select Vendor Name For Rental Machines")
                Exit Sub
            End If
        Else
            vens = "N.A"
        End If
        Dim st As System.IO.StreamWriter
        ' And, not AndAlso, runs every check, so each empty field gets its error mark and focus
        ' ends on the last empty one listed.
        If chError(cdRom) And chError(dvdrom) And chError(PcId) And chError(fDriv) And chError(LabName) And chError(typ) And chError(prolist) And chError(ComName) And chError(Ramc) And chError(hddc) Then
            If cdRom.Text = "Yes" Then
                cd = 1
            Else
                cd = 0
            End If
            If dvdrom.Text = "Yes" Then
                dvd = 1
            Else
                dvd = 0
            End If
            If fDriv.Text = "Yes" Then
                flp = 1
            Else
                flp = 0
            End If
            If Ramc.Text = "Other" Then
                ram = oth.Text
                If oth.Text = "" Then
                    MsgBox("Cannot Proceed With Blank Data")
                    oth.Focus()
                    Exit Sub
                End If
            Else
                ram = Ramc.Text
            End If
            If hddc.Text = "Other" Then
                hdd = HDoth.Text
                If HDoth.Text = "" Then
                    MsgBox("Cannot Proceed With Blank Data")
                    HDoth.Focus()
                    Exit Sub
                End If
            Else
                hdd = hddc.Text
            End If
            ' OleDb binds "?" by position, so the order of the AddWithValue calls below must match
            ' the column order of computerdet.
            com.CommandText = "insert into computerdet values(?,?,?,?,?,?,?,?,?,?,?)"
            com.Parameters.Clear()
            com.Parameters.AddWithValue("?", PcId.Text)
            com.Parameters.AddWithValue("?", ComName.Text)
            com.Parameters.AddWithValue("?", LabName.Text)
            com.Parameters.AddWithValue("?", ram)
            com.Parameters.AddWithValue("?", hdd)
            com.Parameters.AddWithValue("?", prolist.Text)
            com.Parameters.AddWithValue("?", cd)
            com.Parameters.AddWithValue("?", dvd)
            com.Parameters.AddWithValue("?", flp)
            com.Parameters.AddWithValue("?", typ.Text)
            com.Parameters.AddWithValue("?", vens)
            com.Connection = con
            ' Finally closes the connection even when the insert throws; the file append and reset
            ' run only after a successful insert.
            Try
                con.Open()
                com.ExecuteNonQuery()
                com.Parameters.Clear()
                MsgBox("Computer Added Successfully")
                st = New System.IO.StreamWriter("auto.db", True)
                st.WriteLine(prolist.Text)
                st.Close()
                st.Dispose()
                ' Calling Load directly clears the form and proposes the next ID from the new row
                ' count.
                ComputerAdd_Load(sender, e)
            Finally
                con.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Empty text marks the control and focuses it; otherwise any earlier mark is removed.
    ''' </summary>
    Public Function chError(ByRef control As Control) As Boolean
        If control.Text = "" Then
            ErrorProvider1.SetError(control, "Required Field")
            control.Focus()
            Return False
        End If
        ErrorProvider1.SetError(control, "")
        Return True
    End Function

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' This runs on a worker thread, so Close is passed to the form's own thread through
        ' Invoke.
        MsgBox("No Vendor Found In Database " & vbCrLf & "To Add A Rental Machine You Need A Vendor" & vbCrLf & "To Add a Vendor Go to " & vbCrLf & "Organisation Details --> Add New Rental Vendor", MsgBoxStyle.Information, "Error Adding Rental Computer")
        Me.Invoke(New MethodInvoker(AddressOf Me.Close))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
