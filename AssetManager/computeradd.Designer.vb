<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComputerAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.PcId = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabName = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Ramc = New System.Windows.Forms.ComboBox
        Me.HDoth = New System.Windows.Forms.TextBox
        Me.hddc = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.prolist = New System.Windows.Forms.ComboBox
        Me.oth = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cdRom = New System.Windows.Forms.ComboBox
        Me.dvdrom = New System.Windows.Forms.ComboBox
        Me.fDriv = New System.Windows.Forms.ComboBox
        Me.typ = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.venname = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.venD = New System.Windows.Forms.Panel
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.venD.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(108, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(247, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PcId
        '
        Me.PcId.Location = New System.Drawing.Point(177, 59)
        Me.PcId.Name = "PcId"
        Me.PcId.ReadOnly = True
        Me.PcId.Size = New System.Drawing.Size(110, 20)
        Me.PcId.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(42, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 23)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "PCID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Computer Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComName
        '
        Me.ComName.Location = New System.Drawing.Point(177, 99)
        Me.ComName.Name = "ComName"
        Me.ComName.Size = New System.Drawing.Size(153, 20)
        Me.ComName.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(42, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 23)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Lab Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabName
        '
        Me.LabName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LabName.FormattingEnabled = True
        Me.LabName.Location = New System.Drawing.Point(177, 139)
        Me.LabName.Name = "LabName"
        Me.LabName.Size = New System.Drawing.Size(110, 21)
        Me.LabName.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 23)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Ram Memory"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 22)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "HDD Capacity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ramc
        '
        Me.Ramc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ramc.FormattingEnabled = True
        Me.Ramc.Items.AddRange(New Object() {"128 MB", "256 MB", "512 MB", "1 GB", "2 GB", "Other"})
        Me.Ramc.Location = New System.Drawing.Point(176, 180)
        Me.Ramc.Name = "Ramc"
        Me.Ramc.Size = New System.Drawing.Size(110, 21)
        Me.Ramc.TabIndex = 19
        '
        'HDoth
        '
        Me.HDoth.Location = New System.Drawing.Point(293, 219)
        Me.HDoth.Name = "HDoth"
        Me.HDoth.Size = New System.Drawing.Size(56, 20)
        Me.HDoth.TabIndex = 22
        Me.HDoth.Visible = False
        '
        'hddc
        '
        Me.hddc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hddc.FormattingEnabled = True
        Me.hddc.Items.AddRange(New Object() {"20 GB", "40 GB", "80 GB", "Other"})
        Me.hddc.Location = New System.Drawing.Point(176, 219)
        Me.hddc.Name = "hddc"
        Me.hddc.Size = New System.Drawing.Size(110, 21)
        Me.hddc.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(42, 253)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 23)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Processor"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prolist
        '
        Me.prolist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.prolist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.prolist.FormattingEnabled = True
        Me.prolist.Location = New System.Drawing.Point(176, 256)
        Me.prolist.Name = "prolist"
        Me.prolist.Size = New System.Drawing.Size(154, 21)
        Me.prolist.TabIndex = 24
        '
        'oth
        '
        Me.oth.Location = New System.Drawing.Point(292, 180)
        Me.oth.Name = "oth"
        Me.oth.Size = New System.Drawing.Size(56, 20)
        Me.oth.TabIndex = 25
        Me.oth.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(148, 438)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Add New"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(42, 289)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 23)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "CDROM"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(42, 326)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 23)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "DVDROM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(42, 358)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 23)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "FLOPPY"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(42, 391)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 23)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "TYPE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cdRom
        '
        Me.cdRom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cdRom.FormattingEnabled = True
        Me.cdRom.Items.AddRange(New Object() {"Yes", "No"})
        Me.cdRom.Location = New System.Drawing.Point(176, 290)
        Me.cdRom.Name = "cdRom"
        Me.cdRom.Size = New System.Drawing.Size(77, 21)
        Me.cdRom.TabIndex = 31
        '
        'dvdrom
        '
        Me.dvdrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dvdrom.FormattingEnabled = True
        Me.dvdrom.Items.AddRange(New Object() {"Yes", "No"})
        Me.dvdrom.Location = New System.Drawing.Point(176, 326)
        Me.dvdrom.Name = "dvdrom"
        Me.dvdrom.Size = New System.Drawing.Size(77, 21)
        Me.dvdrom.TabIndex = 32
        '
        'fDriv
        '
        Me.fDriv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fDriv.FormattingEnabled = True
        Me.fDriv.Items.AddRange(New Object() {"Yes", "No"})
        Me.fDriv.Location = New System.Drawing.Point(176, 358)
        Me.fDriv.Name = "fDriv"
        Me.fDriv.Size = New System.Drawing.Size(77, 21)
        Me.fDriv.TabIndex = 33
        '
        'typ
        '
        Me.typ.Location = New System.Drawing.Point(176, 391)
        Me.typ.Name = "typ"
        Me.typ.ReadOnly = True
        Me.typ.Size = New System.Drawing.Size(128, 20)
        Me.typ.TabIndex = 34
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(240, 438)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'venname
        '
        Me.venname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.venname.FormattingEnabled = True
        Me.venname.Location = New System.Drawing.Point(19, 22)
        Me.venname.Name = "venname"
        Me.venname.Size = New System.Drawing.Size(110, 21)
        Me.venname.TabIndex = 36
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(19, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Select Vendor Name"
        '
        'venD
        '
        Me.venD.Controls.Add(Me.Label12)
        Me.venD.Controls.Add(Me.venname)
        Me.venD.Location = New System.Drawing.Point(310, 366)
        Me.venD.Name = "venD"
        Me.venD.Size = New System.Drawing.Size(149, 48)
        Me.venD.TabIndex = 38
        Me.venD.Visible = False
        '
        'BackgroundWorker1
        '
        '
        'ComputerAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 473)
        Me.Controls.Add(Me.venD)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.typ)
        Me.Controls.Add(Me.fDriv)
        Me.Controls.Add(Me.dvdrom)
        Me.Controls.Add(Me.cdRom)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.oth)
        Me.Controls.Add(Me.prolist)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.HDoth)
        Me.Controls.Add(Me.hddc)
        Me.Controls.Add(Me.Ramc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PcId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ComputerAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.venD.ResumeLayout(False)
        Me.venD.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PcId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabName As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ramc As System.Windows.Forms.ComboBox
    Friend WithEvents HDoth As System.Windows.Forms.TextBox
    Friend WithEvents hddc As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents prolist As System.Windows.Forms.ComboBox
    Friend WithEvents oth As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cdRom As System.Windows.Forms.ComboBox
    Friend WithEvents dvdrom As System.Windows.Forms.ComboBox
    Friend WithEvents fDriv As System.Windows.Forms.ComboBox
    Friend WithEvents typ As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents venname As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents venD As System.Windows.Forms.Panel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
