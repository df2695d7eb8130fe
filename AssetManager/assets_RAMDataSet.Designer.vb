Option Strict Off
Option Explicit On

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("assets_RAMDataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class assets_RAMDataSet
    Inherits System.Data.DataSet
    
    Private tableAssets_RAM As Assets_RAMDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Assets_RAM")) Is Nothing) Then
                MyBase.Tables.Add(New Assets_RAMDataTable(ds.Tables("Assets_RAM")))
            End If
            Me.DataSetName = CType(ds.DataSetName,String)
            Me.Prefix = CType(ds.Prefix,String)
            Me.Namespace = CType(ds.Namespace,String)
            Me.Locale = CType(ds.Locale,System.Globalization.CultureInfo)
            Me.CaseSensitive = CType(ds.CaseSensitive,Boolean)
            Me.EnforceConstraints = CType(ds.EnforceConstraints,Boolean)
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Public ReadOnly Property Assets_RAM() As Assets_RAMDataTable
        Get
            Return Me.tableAssets_RAM
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As assets_RAMDataSet = CType(MyBase.Clone,assets_RAMDataSet)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitVars(Optional ByVal initTable As Boolean = true)
        Me.tableAssets_RAM = CType(MyBase.Tables("Assets_RAM"),Assets_RAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssets_RAM) Is Nothing) Then
                Me.tableAssets_RAM.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "assets_RAMDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/assets_RAMDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAssets_RAM = New Assets_RAMDataTable()
        MyBase.Tables.Add(Me.tableAssets_RAM)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssets_RAM() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub Assets_RAMRowChangeEventHandler(ByVal sender As Object, ByVal e As Assets_RAMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Assets_RAMDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnRAM_ID As System.Data.DataColumn
        
        Private columnRAM_CATAGORY As System.Data.DataColumn
        
        Private columnTYPE As System.Data.DataColumn
        
        Private columnSPEED As System.Data.DataColumn
        
        Private columnSIZE As System.Data.DataColumn
        
        Private columnSIZEv As System.Data.DataColumn
        
        Private columnVENDOR As System.Data.DataColumn
        
        Private columnPURCHASED_DATE As System.Data.DataColumn
        
        Private columnWARRANTY_DUE_DATE As System.Data.DataColumn
        
        Private columnDESCRIPTION As System.Data.DataColumn
        
        Private columnSTATUS As System.Data.DataColumn
        
        Private columnASSIGN_TO As System.Data.DataColumn
        
        Private columnASSIGN_DATE As System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Assets_RAM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property RAM_ID() As System.Data.DataColumn
            Get
                Return Me.columnRAM_ID
            End Get
        End Property
        
        Public ReadOnly Property RAM_CATAGORY() As System.Data.DataColumn
            Get
                Return Me.columnRAM_CATAGORY
            End Get
        End Property
        
        Public ReadOnly Property TYPE() As System.Data.DataColumn
            Get
                Return Me.columnTYPE
            End Get
        End Property
        
        Public ReadOnly Property SPEED() As System.Data.DataColumn
            Get
                Return Me.columnSPEED
            End Get
        End Property
        
        Public ReadOnly Property SIZE() As System.Data.DataColumn
            Get
                Return Me.columnSIZE
            End Get
        End Property
        
        Public ReadOnly Property SIZEv() As System.Data.DataColumn
            Get
                Return Me.columnSIZEv
            End Get
        End Property
        
        Public ReadOnly Property VENDOR() As System.Data.DataColumn
            Get
                Return Me.columnVENDOR
            End Get
        End Property
        
        Public ReadOnly Property PURCHASED_DATE() As System.Data.DataColumn
            Get
                Return Me.columnPURCHASED_DATE
            End Get
        End Property
        
        Public ReadOnly Property WARRANTY_DUE_DATE() As System.Data.DataColumn
            Get
                Return Me.columnWARRANTY_DUE_DATE
            End Get
        End Property
        
        Public ReadOnly Property DESCRIPTION() As System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        Public ReadOnly Property STATUS() As System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        Public ReadOnly Property ASSIGN_TO() As System.Data.DataColumn
            Get
                Return Me.columnASSIGN_TO
            End Get
        End Property
        
        Public ReadOnly Property ASSIGN_DATE() As System.Data.DataColumn
            Get
                Return Me.columnASSIGN_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Event Assets_RAMRowChanged As Assets_RAMRowChangeEventHandler
        
        Public Event Assets_RAMRowDeleted As Assets_RAMRowChangeEventHandler
        
        Public Event Assets_RAMRowDeleting As Assets_RAMRowChangeEventHandler
        
        Public Event Assets_RAMRowChanging As Assets_RAMRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub RemoveAssets_RAMRow(ByVal row As Assets_RAMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRAM_ID = MyBase.Columns("RAM_ID")
            Me.columnRAM_CATAGORY = MyBase.Columns("RAM_CATAGORY")
            Me.columnTYPE = MyBase.Columns("TYPE")
            Me.columnSPEED = MyBase.Columns("SPEED")
            Me.columnSIZE = MyBase.Columns("SIZE")
            Me.columnSIZEv = MyBase.Columns("SIZEv")
            Me.columnVENDOR = MyBase.Columns("VENDOR")
            Me.columnPURCHASED_DATE = MyBase.Columns("PURCHASED_DATE")
            Me.columnWARRANTY_DUE_DATE = MyBase.Columns("WARRANTY_DUE_DATE")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnASSIGN_TO = MyBase.Columns("ASSIGN_TO")
            Me.columnASSIGN_DATE = MyBase.Columns("ASSIGN_DATE")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRAM_ID = New System.Data.DataColumn("RAM_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAM_ID)
            Me.columnRAM_CATAGORY = New System.Data.DataColumn("RAM_CATAGORY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAM_CATAGORY)
            Me.columnTYPE = New System.Data.DataColumn("TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE)
            Me.columnSPEED = New System.Data.DataColumn("SPEED", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPEED)
            Me.columnSIZE = New System.Data.DataColumn("SIZE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE)
            Me.columnSIZEv = New System.Data.DataColumn("SIZEv", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZEv)
            Me.columnVENDOR = New System.Data.DataColumn("VENDOR", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR)
            Me.columnPURCHASED_DATE = New System.Data.DataColumn("PURCHASED_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPURCHASED_DATE)
            Me.columnWARRANTY_DUE_DATE = New System.Data.DataColumn("WARRANTY_DUE_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWARRANTY_DUE_DATE)
            Me.columnDESCRIPTION = New System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnSTATUS = New System.Data.DataColumn("STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnASSIGN_TO = New System.Data.DataColumn("ASSIGN_TO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSIGN_TO)
            Me.columnASSIGN_DATE = New System.Data.DataColumn("ASSIGN_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSIGN_DATE)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class Assets_RAMRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As Assets_RAMRow
        
        Private eventAction As System.Data.DataRowAction
        
        Public Sub New(ByVal row As Assets_RAMRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Assets_RAMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
