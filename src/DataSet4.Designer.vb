Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet4"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet4
    Inherits Global.System.Data.DataSet
    
    Private tableFtg As FtgDataTable
    
    Public Sub New()
        MyBase.New
        MyBase.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        MyBase.EndInit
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
            If (Not (ds.Tables("Ftg")) Is Nothing) Then
                MyBase.Tables.Add(New FtgDataTable())
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ftg() As FtgDataTable
        Get
            Return Me.tableFtg
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet4 = CType(MyBase.Clone,DataSet4)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Ftg")) Is Nothing) Then
                MyBase.Tables.Add(New FtgDataTable())
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
        End If
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFtg = CType(MyBase.Tables("Ftg"),FtgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtg) Is Nothing) Then
                Me.tableFtg.InitVars
            End If
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet4"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet4.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFtg = New FtgDataTable()
        MyBase.Tables.Add(Me.tableFtg)
        Me.Locale = New Global.System.Globalization.CultureInfo("sv-SE")
    End Sub
    
    Private Function ShouldSerializeFtg() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub FtgRowChangeEventHandler(ByVal sender As Object, ByVal e As FtgRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FtgDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMake As Global.System.Data.DataColumn
        
        Private columnMaka As Global.System.Data.DataColumn
        
        Private columnHemort As Global.System.Data.DataColumn
        
        Private columnBenämning As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Ftg"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property MakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMake
            End Get
        End Property
        
        Public ReadOnly Property MakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaka
            End Get
        End Property
        
        Public ReadOnly Property HemortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHemort
            End Get
        End Property
        
        Public ReadOnly Property BenämningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenämning
            End Get
        End Property
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As FtgRow
            Get
                Return CType(Me.Rows(index),FtgRow)
            End Get
        End Property
        
        Public Event FtgRowChanging As FtgRowChangeEventHandler
        
        Public Event FtgRowChanged As FtgRowChangeEventHandler
        
        Public Event FtgRowDeleting As FtgRowChangeEventHandler
        
        Public Event FtgRowDeleted As FtgRowChangeEventHandler
        
        Public Overloads Sub AddFtgRow(ByVal row As FtgRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddFtgRow(ByVal Make As String, ByVal Maka As String, ByVal Hemort As String, ByVal Benämning As String, ByVal ID As Object) As FtgRow
            Dim rowFtgRow As FtgRow = CType(Me.NewRow,FtgRow)
            rowFtgRow.Make = Make
            rowFtgRow.Maka = Maka
            rowFtgRow.Hemort = Hemort
            rowFtgRow.Benämning = Benämning
            rowFtgRow.ID = ID
            Me.Rows.Add(rowFtgRow)
            Return rowFtgRow
        End Function
        
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FtgDataTable = CType(MyBase.Clone,FtgDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FtgDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnMake = MyBase.Columns("Make")
            Me.columnMaka = MyBase.Columns("Maka")
            Me.columnHemort = MyBase.Columns("Hemort")
            Me.columnBenämning = MyBase.Columns("Benämning")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        Private Sub InitClass()
            Me.columnMake = New Global.System.Data.DataColumn("Make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMake)
            Me.columnMaka = New Global.System.Data.DataColumn("Maka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaka)
            Me.columnHemort = New Global.System.Data.DataColumn("Hemort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHemort)
            Me.columnBenämning = New Global.System.Data.DataColumn("Benämning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenämning)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
        End Sub
        
        Public Function NewFtgRow() As FtgRow
            Return CType(Me.NewRow,FtgRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FtgRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FtgRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FtgRowChangedEvent) Is Nothing) Then
                RaiseEvent FtgRowChanged(Me, New FtgRowChangeEvent(CType(e.Row,FtgRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FtgRowChangingEvent) Is Nothing) Then
                RaiseEvent FtgRowChanging(Me, New FtgRowChangeEvent(CType(e.Row,FtgRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FtgRowDeletedEvent) Is Nothing) Then
                RaiseEvent FtgRowDeleted(Me, New FtgRowChangeEvent(CType(e.Row,FtgRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FtgRowDeletingEvent) Is Nothing) Then
                RaiseEvent FtgRowDeleting(Me, New FtgRowChangeEvent(CType(e.Row,FtgRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveFtgRow(ByVal row As FtgRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FtgRow
        Inherits Global.System.Data.DataRow
        
        Private tableFtg As FtgDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFtg = CType(Me.Table,FtgDataTable)
        End Sub
        
        Public Property Make() As String
            Get
                Return CType(Me(Me.tableFtg.MakeColumn),String)
            End Get
            Set
                Me(Me.tableFtg.MakeColumn) = value
            End Set
        End Property
        
        Public Property Maka() As String
            Get
                Return CType(Me(Me.tableFtg.MakaColumn),String)
            End Get
            Set
                Me(Me.tableFtg.MakaColumn) = value
            End Set
        End Property
        
        Public Property Hemort() As String
            Get
                Return CType(Me(Me.tableFtg.HemortColumn),String)
            End Get
            Set
                Me(Me.tableFtg.HemortColumn) = value
            End Set
        End Property
        
        Public Property Benämning() As String
            Get
                Return CType(Me(Me.tableFtg.BenämningColumn),String)
            End Get
            Set
                Me(Me.tableFtg.BenämningColumn) = value
            End Set
        End Property
        
        Public Property ID() As Object
            Get
                Return Me(Me.tableFtg.IDColumn)
            End Get
            Set
                Me(Me.tableFtg.IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class FtgRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FtgRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FtgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FtgRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
