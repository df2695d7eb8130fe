Option Strict Off
Option Explicit On

Imports System

Namespace My.Datasources
Namespace Asset_Manager
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("assets_RAMDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class assets_RAMDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableAssets_RAM As Assets_RAMDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Assets_RAM")) Is Nothing) Then
                MyBase.Tables.Add(New Assets_RAMDataTable(ds.Tables("Assets_RAM")))
            End If
            Me.DataSetName = CType(ds.DataSetName,String)
            Me.Prefix = CType(ds.Prefix,String)
            Me.Namespace = CType(ds.Namespace,String)
            Me.Locale = CType(ds.Locale,Global.System.Globalization.CultureInfo)
            Me.CaseSensitive = CType(ds.CaseSensitive,Boolean)
            Me.EnforceConstraints = CType(ds.EnforceConstraints,Boolean)
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Assets_RAM() As Assets_RAMDataTable
        Get
            Return Me.tableAssets_RAM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As assets_RAMDataSet1 = CType(MyBase.Clone,assets_RAMDataSet1)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitVars(Optional ByVal initTable As Boolean = true)
        Me.tableAssets_RAM = CType(MyBase.Tables("Assets_RAM"),Assets_RAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssets_RAM) Is Nothing) Then
                Me.tableAssets_RAM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "assets_RAMDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/assets_RAMDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAssets_RAM = New Assets_RAMDataTable()
        MyBase.Tables.Add(Me.tableAssets_RAM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssets_RAM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub Assets_RAMRowChangeEventHandler(ByVal sender As Object, ByVal e As Assets_RAMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Assets_RAMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRAM_ID As Global.System.Data.DataColumn
        
        Private columnRAM_CATAGORY As Global.System.Data.DataColumn
        
        Private columnTYPE As Global.System.Data.DataColumn
        
        Private columnSPEED As Global.System.Data.DataColumn
        
        Private columnSIZE As Global.System.Data.DataColumn
        
        Private columnSIZEv As Global.System.Data.DataColumn
        
        Private columnVENDOR As Global.System.Data.DataColumn
        
        Private columnPURCHASED_DATE As Global.System.Data.DataColumn
        
        Private columnWARRANTY_DUE_DATE As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnASSIGN_TO As Global.System.Data.DataColumn
        
        Private columnASSIGN_DATE As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Assets_RAM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAM_ID() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAM_CATAGORY() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAM_CATAGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPE() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPEED() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZE() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZEv() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZEv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDOR() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PURCHASED_DATE() As Global.System.Data.DataColumn
            Get
                Return Me.columnPURCHASED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WARRANTY_DUE_DATE() As Global.System.Data.DataColumn
            Get
                Return Me.columnWARRANTY_DUE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPTION() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUS() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASSIGN_TO() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSIGN_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASSIGN_DATE() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSIGN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Event Assets_RAMRowChanged As Assets_RAMRowChangeEventHandler
        
        Public Event Assets_RAMRowDeleted As Assets_RAMRowChangeEventHandler
        
        Public Event Assets_RAMRowDeleting As Assets_RAMRowChangeEventHandler
        
        Public Event Assets_RAMRowChanging As Assets_RAMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub RemoveAssets_RAMRow(ByVal row As Assets_RAMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRAM_ID = New Global.System.Data.DataColumn("RAM_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAM_ID)
            Me.columnRAM_CATAGORY = New Global.System.Data.DataColumn("RAM_CATAGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAM_CATAGORY)
            Me.columnTYPE = New Global.System.Data.DataColumn("TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE)
            Me.columnSPEED = New Global.System.Data.DataColumn("SPEED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPEED)
            Me.columnSIZE = New Global.System.Data.DataColumn("SIZE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE)
            Me.columnSIZEv = New Global.System.Data.DataColumn("SIZEv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZEv)
            Me.columnVENDOR = New Global.System.Data.DataColumn("VENDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR)
            Me.columnPURCHASED_DATE = New Global.System.Data.DataColumn("PURCHASED_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPURCHASED_DATE)
            Me.columnWARRANTY_DUE_DATE = New Global.System.Data.DataColumn("WARRANTY_DUE_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWARRANTY_DUE_DATE)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnASSIGN_TO = New Global.System.Data.DataColumn("ASSIGN_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSIGN_TO)
            Me.columnASSIGN_DATE = New Global.System.Data.DataColumn("ASSIGN_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSIGN_DATE)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class Assets_RAMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Assets_RAMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Assets_RAMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Assets_RAMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
End Namespace
