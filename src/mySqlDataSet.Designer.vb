'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("mySqlDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class mySqlDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablerecords As recordsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("records")) Is Nothing) Then
                MyBase.Tables.Add(New recordsDataTable(ds.Tables("records")))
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
    Public ReadOnly Property records() As recordsDataTable
        Get
            Return Me.tablerecords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As mySqlDataSet = CType(MyBase.Clone,mySqlDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("records")) Is Nothing) Then
                MyBase.Tables.Add(New recordsDataTable(ds.Tables("records")))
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
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerecords = CType(MyBase.Tables("records"),recordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecords) Is Nothing) Then
                Me.tablerecords.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "mySqlDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/mySqlDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerecords = New recordsDataTable()
        MyBase.Tables.Add(Me.tablerecords)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerecords() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As mySqlDataSet = New mySqlDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub recordsRowChangeEventHandler(ByVal sender As Object, ByVal e As recordsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class recordsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndocumentnumber As Global.System.Data.DataColumn
        
        Private columnprocessentryclientcharge As Global.System.Data.DataColumn
        
        Private columnprocessentrypaymentdate As Global.System.Data.DataColumn
        
        Private columnprocessentrypaymentreceived As Global.System.Data.DataColumn
        
        Private columnprocessentryclientname As Global.System.Data.DataColumn
        
        Private columnprocessentrycourtcasenumber As Global.System.Data.DataColumn
        
        Private columnprocessentrycourtdate As Global.System.Data.DataColumn
        
        Private columnprocessentrycourtname As Global.System.Data.DataColumn
        
        Private columnprocessentrydateinvoiced As Global.System.Data.DataColumn
        
        Private columnprocessentrydatereceived As Global.System.Data.DataColumn
        
        Private columnprocessentryinrea As Global.System.Data.DataColumn
        
        Private columnprocessentryinreaname As Global.System.Data.DataColumn
        
        Private columnprocessentryinreb As Global.System.Data.DataColumn
        
        Private columnprocessentryinrebname As Global.System.Data.DataColumn
        
        Private columnprocessentryinstructions As Global.System.Data.DataColumn
        
        Private columnprocessentryservetoindividual As Global.System.Data.DataColumn
        
        Private columnprocessentryservetolocation As Global.System.Data.DataColumn
        
        Private columnprocessentrypriority As Global.System.Data.DataColumn
        
        Private columnreturnentryage As Global.System.Data.DataColumn
        
        Private columnreturnentrycapacity As Global.System.Data.DataColumn
        
        Private columnreturnentrycomments As Global.System.Data.DataColumn
        
        Private columnreturnentrydateserved As Global.System.Data.DataColumn
        
        Private columnreturnentrydocument As Global.System.Data.DataColumn
        
        Private columnreturnentrydescription As Global.System.Data.DataColumn
        
        Private columnreturnentrylocationserved As Global.System.Data.DataColumn
        
        Private columnreturnentrypersonserved As Global.System.Data.DataColumn
        
        Private columnreturnentryrace As Global.System.Data.DataColumn
        
        Private columnreturnentryservername As Global.System.Data.DataColumn
        
        Private columnreturnentryserverpay As Global.System.Data.DataColumn
        
        Private columnreturnentryserverpaydate As Global.System.Data.DataColumn
        
        Private columnreturnentryservicemethod As Global.System.Data.DataColumn
        
        Private columnreturnentrysex As Global.System.Data.DataColumn
        
        Private columnreturnentrytypeofreturn As Global.System.Data.DataColumn
        
        Private columnreturnentryweight As Global.System.Data.DataColumn
        
        Private columnprocessentrysubpoena As Global.System.Data.DataColumn
        
        Private columnprocessentrysubpoenacharge As Global.System.Data.DataColumn
        
        Private columnprocessentryprioritycharge As Global.System.Data.DataColumn
        
        Private columnprocessentrycustomadditionalservice As Global.System.Data.DataColumn
        
        Private columnprocessentrycustomadditionalservicecharge As Global.System.Data.DataColumn
        
        Private columnreturnentryserverfee As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "records"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property documentnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumentnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryclientchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryclientcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrypaymentdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrypaymentdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrypaymentreceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrypaymentreceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryclientnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryclientname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrycourtcasenumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrycourtcasenumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrycourtdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrycourtdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrycourtnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrycourtname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrydateinvoicedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrydateinvoiced
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrydatereceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrydatereceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryinreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryinrea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryinreanameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryinreaname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryinrebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryinreb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryinrebnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryinrebname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryinstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryinstructions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryservetoindividualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryservetoindividual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryservetolocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryservetolocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrypriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrypriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrycapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrycapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrycommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrycomments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrydateservedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrydateserved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrydocumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrydocument
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrydescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrydescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrylocationservedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrylocationserved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrypersonservedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrypersonserved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryraceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryrace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryservernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryservername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryserverpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryserverpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryserverpaydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryserverpaydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryservicemethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryservicemethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrysexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrysex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentrytypeofreturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentrytypeofreturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrysubpoenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrysubpoena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrysubpoenachargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrysubpoenacharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentryprioritychargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentryprioritycharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrycustomadditionalserviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrycustomadditionalservice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property processentrycustomadditionalservicechargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocessentrycustomadditionalservicecharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property returnentryserverfeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreturnentryserverfee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As recordsRow
            Get
                Return CType(Me.Rows(index),recordsRow)
            End Get
        End Property
        
        Public Event recordsRowChanging As recordsRowChangeEventHandler
        
        Public Event recordsRowChanged As recordsRowChangeEventHandler
        
        Public Event recordsRowDeleting As recordsRowChangeEventHandler
        
        Public Event recordsRowDeleted As recordsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrecordsRow(ByVal row As recordsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrecordsRow( _
                    ByVal documentnumber As String,  _
                    ByVal processentryclientcharge As Double,  _
                    ByVal processentrypaymentdate As String,  _
                    ByVal processentrypaymentreceived As Double,  _
                    ByVal processentryclientname As Double,  _
                    ByVal processentrycourtcasenumber As String,  _
                    ByVal processentrycourtdate As String,  _
                    ByVal processentrycourtname As String,  _
                    ByVal processentrydateinvoiced As String,  _
                    ByVal processentrydatereceived As String,  _
                    ByVal processentryinrea As String,  _
                    ByVal processentryinreaname As String,  _
                    ByVal processentryinreb As String,  _
                    ByVal processentryinrebname As String,  _
                    ByVal processentryinstructions As String,  _
                    ByVal processentryservetoindividual As String,  _
                    ByVal processentryservetolocation As String,  _
                    ByVal processentrypriority As String,  _
                    ByVal returnentryage As String,  _
                    ByVal returnentrycapacity As String,  _
                    ByVal returnentrycomments As String,  _
                    ByVal returnentrydateserved As String,  _
                    ByVal returnentrydocument As String,  _
                    ByVal returnentrydescription As String,  _
                    ByVal returnentrylocationserved As String,  _
                    ByVal returnentrypersonserved As String,  _
                    ByVal returnentryrace As String,  _
                    ByVal returnentryservername As String,  _
                    ByVal returnentryserverpay As Double,  _
                    ByVal returnentryserverpaydate As String,  _
                    ByVal returnentryservicemethod As String,  _
                    ByVal returnentrysex As String,  _
                    ByVal returnentrytypeofreturn As String,  _
                    ByVal returnentryweight As String,  _
                    ByVal processentrysubpoena As String,  _
                    ByVal processentrysubpoenacharge As Double,  _
                    ByVal processentryprioritycharge As Double,  _
                    ByVal processentrycustomadditionalservice As String,  _
                    ByVal processentrycustomadditionalservicecharge As Double,  _
                    ByVal returnentryserverfee As Double) As recordsRow
            Dim rowrecordsRow As recordsRow = CType(Me.NewRow,recordsRow)
            Dim columnValuesArray() As Object = New Object() {documentnumber, processentryclientcharge, processentrypaymentdate, processentrypaymentreceived, processentryclientname, processentrycourtcasenumber, processentrycourtdate, processentrycourtname, processentrydateinvoiced, processentrydatereceived, processentryinrea, processentryinreaname, processentryinreb, processentryinrebname, processentryinstructions, processentryservetoindividual, processentryservetolocation, processentrypriority, returnentryage, returnentrycapacity, returnentrycomments, returnentrydateserved, returnentrydocument, returnentrydescription, returnentrylocationserved, returnentrypersonserved, returnentryrace, returnentryservername, returnentryserverpay, returnentryserverpaydate, returnentryservicemethod, returnentrysex, returnentrytypeofreturn, returnentryweight, processentrysubpoena, processentrysubpoenacharge, processentryprioritycharge, processentrycustomadditionalservice, processentrycustomadditionalservicecharge, returnentryserverfee}
            rowrecordsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrecordsRow)
            Return rowrecordsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As recordsDataTable = CType(MyBase.Clone,recordsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New recordsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndocumentnumber = MyBase.Columns("documentnumber")
            Me.columnprocessentryclientcharge = MyBase.Columns("processentryclientcharge")
            Me.columnprocessentrypaymentdate = MyBase.Columns("processentrypaymentdate")
            Me.columnprocessentrypaymentreceived = MyBase.Columns("processentrypaymentreceived")
            Me.columnprocessentryclientname = MyBase.Columns("processentryclientname")
            Me.columnprocessentrycourtcasenumber = MyBase.Columns("processentrycourtcasenumber")
            Me.columnprocessentrycourtdate = MyBase.Columns("processentrycourtdate")
            Me.columnprocessentrycourtname = MyBase.Columns("processentrycourtname")
            Me.columnprocessentrydateinvoiced = MyBase.Columns("processentrydateinvoiced")
            Me.columnprocessentrydatereceived = MyBase.Columns("processentrydatereceived")
            Me.columnprocessentryinrea = MyBase.Columns("processentryinrea")
            Me.columnprocessentryinreaname = MyBase.Columns("processentryinreaname")
            Me.columnprocessentryinreb = MyBase.Columns("processentryinreb")
            Me.columnprocessentryinrebname = MyBase.Columns("processentryinrebname")
            Me.columnprocessentryinstructions = MyBase.Columns("processentryinstructions")
            Me.columnprocessentryservetoindividual = MyBase.Columns("processentryservetoindividual")
            Me.columnprocessentryservetolocation = MyBase.Columns("processentryservetolocation")
            Me.columnprocessentrypriority = MyBase.Columns("processentrypriority")
            Me.columnreturnentryage = MyBase.Columns("returnentryage")
            Me.columnreturnentrycapacity = MyBase.Columns("returnentrycapacity")
            Me.columnreturnentrycomments = MyBase.Columns("returnentrycomments")
            Me.columnreturnentrydateserved = MyBase.Columns("returnentrydateserved")
            Me.columnreturnentrydocument = MyBase.Columns("returnentrydocument")
            Me.columnreturnentrydescription = MyBase.Columns("returnentrydescription")
            Me.columnreturnentrylocationserved = MyBase.Columns("returnentrylocationserved")
            Me.columnreturnentrypersonserved = MyBase.Columns("returnentrypersonserved")
            Me.columnreturnentryrace = MyBase.Columns("returnentryrace")
            Me.columnreturnentryservername = MyBase.Columns("returnentryservername")
            Me.columnreturnentryserverpay = MyBase.Columns("returnentryserverpay")
            Me.columnreturnentryserverpaydate = MyBase.Columns("returnentryserverpaydate")
            Me.columnreturnentryservicemethod = MyBase.Columns("returnentryservicemethod")
            Me.columnreturnentrysex = MyBase.Columns("returnentrysex")
            Me.columnreturnentrytypeofreturn = MyBase.Columns("returnentrytypeofreturn")
            Me.columnreturnentryweight = MyBase.Columns("returnentryweight")
            Me.columnprocessentrysubpoena = MyBase.Columns("processentrysubpoena")
            Me.columnprocessentrysubpoenacharge = MyBase.Columns("processentrysubpoenacharge")
            Me.columnprocessentryprioritycharge = MyBase.Columns("processentryprioritycharge")
            Me.columnprocessentrycustomadditionalservice = MyBase.Columns("processentrycustomadditionalservice")
            Me.columnprocessentrycustomadditionalservicecharge = MyBase.Columns("processentrycustomadditionalservicecharge")
            Me.columnreturnentryserverfee = MyBase.Columns("returnentryserverfee")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndocumentnumber = New Global.System.Data.DataColumn("documentnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumentnumber)
            Me.columnprocessentryclientcharge = New Global.System.Data.DataColumn("processentryclientcharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryclientcharge)
            Me.columnprocessentrypaymentdate = New Global.System.Data.DataColumn("processentrypaymentdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrypaymentdate)
            Me.columnprocessentrypaymentreceived = New Global.System.Data.DataColumn("processentrypaymentreceived", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrypaymentreceived)
            Me.columnprocessentryclientname = New Global.System.Data.DataColumn("processentryclientname", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryclientname)
            Me.columnprocessentrycourtcasenumber = New Global.System.Data.DataColumn("processentrycourtcasenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrycourtcasenumber)
            Me.columnprocessentrycourtdate = New Global.System.Data.DataColumn("processentrycourtdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrycourtdate)
            Me.columnprocessentrycourtname = New Global.System.Data.DataColumn("processentrycourtname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrycourtname)
            Me.columnprocessentrydateinvoiced = New Global.System.Data.DataColumn("processentrydateinvoiced", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrydateinvoiced)
            Me.columnprocessentrydatereceived = New Global.System.Data.DataColumn("processentrydatereceived", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrydatereceived)
            Me.columnprocessentryinrea = New Global.System.Data.DataColumn("processentryinrea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryinrea)
            Me.columnprocessentryinreaname = New Global.System.Data.DataColumn("processentryinreaname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryinreaname)
            Me.columnprocessentryinreb = New Global.System.Data.DataColumn("processentryinreb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryinreb)
            Me.columnprocessentryinrebname = New Global.System.Data.DataColumn("processentryinrebname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryinrebname)
            Me.columnprocessentryinstructions = New Global.System.Data.DataColumn("processentryinstructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryinstructions)
            Me.columnprocessentryservetoindividual = New Global.System.Data.DataColumn("processentryservetoindividual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryservetoindividual)
            Me.columnprocessentryservetolocation = New Global.System.Data.DataColumn("processentryservetolocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryservetolocation)
            Me.columnprocessentrypriority = New Global.System.Data.DataColumn("processentrypriority", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrypriority)
            Me.columnreturnentryage = New Global.System.Data.DataColumn("returnentryage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryage)
            Me.columnreturnentrycapacity = New Global.System.Data.DataColumn("returnentrycapacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrycapacity)
            Me.columnreturnentrycomments = New Global.System.Data.DataColumn("returnentrycomments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrycomments)
            Me.columnreturnentrydateserved = New Global.System.Data.DataColumn("returnentrydateserved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrydateserved)
            Me.columnreturnentrydocument = New Global.System.Data.DataColumn("returnentrydocument", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrydocument)
            Me.columnreturnentrydescription = New Global.System.Data.DataColumn("returnentrydescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrydescription)
            Me.columnreturnentrylocationserved = New Global.System.Data.DataColumn("returnentrylocationserved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrylocationserved)
            Me.columnreturnentrypersonserved = New Global.System.Data.DataColumn("returnentrypersonserved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrypersonserved)
            Me.columnreturnentryrace = New Global.System.Data.DataColumn("returnentryrace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryrace)
            Me.columnreturnentryservername = New Global.System.Data.DataColumn("returnentryservername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryservername)
            Me.columnreturnentryserverpay = New Global.System.Data.DataColumn("returnentryserverpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryserverpay)
            Me.columnreturnentryserverpaydate = New Global.System.Data.DataColumn("returnentryserverpaydate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryserverpaydate)
            Me.columnreturnentryservicemethod = New Global.System.Data.DataColumn("returnentryservicemethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryservicemethod)
            Me.columnreturnentrysex = New Global.System.Data.DataColumn("returnentrysex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrysex)
            Me.columnreturnentrytypeofreturn = New Global.System.Data.DataColumn("returnentrytypeofreturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentrytypeofreturn)
            Me.columnreturnentryweight = New Global.System.Data.DataColumn("returnentryweight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryweight)
            Me.columnprocessentrysubpoena = New Global.System.Data.DataColumn("processentrysubpoena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrysubpoena)
            Me.columnprocessentrysubpoenacharge = New Global.System.Data.DataColumn("processentrysubpoenacharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrysubpoenacharge)
            Me.columnprocessentryprioritycharge = New Global.System.Data.DataColumn("processentryprioritycharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentryprioritycharge)
            Me.columnprocessentrycustomadditionalservice = New Global.System.Data.DataColumn("processentrycustomadditionalservice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrycustomadditionalservice)
            Me.columnprocessentrycustomadditionalservicecharge = New Global.System.Data.DataColumn("processentrycustomadditionalservicecharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocessentrycustomadditionalservicecharge)
            Me.columnreturnentryserverfee = New Global.System.Data.DataColumn("returnentryserverfee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreturnentryserverfee)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrecordsRow() As recordsRow
            Return CType(Me.NewRow,recordsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New recordsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(recordsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent recordsRowChanged(Me, New recordsRowChangeEvent(CType(e.Row,recordsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent recordsRowChanging(Me, New recordsRowChangeEvent(CType(e.Row,recordsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent recordsRowDeleted(Me, New recordsRowChangeEvent(CType(e.Row,recordsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent recordsRowDeleting(Me, New recordsRowChangeEvent(CType(e.Row,recordsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverecordsRow(ByVal row As recordsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As mySqlDataSet = New mySqlDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "recordsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class recordsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerecords As recordsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecords = CType(Me.Table,recordsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property documentnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.documentnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documentnumber' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.documentnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryclientcharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryclientchargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryclientcharge' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryclientchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrypaymentdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrypaymentdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrypaymentdate' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrypaymentdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrypaymentreceived() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrypaymentreceivedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrypaymentreceived' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrypaymentreceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryclientname() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryclientnameColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryclientname' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryclientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrycourtcasenumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrycourtcasenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrycourtcasenumber' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrycourtcasenumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrycourtdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrycourtdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrycourtdate' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrycourtdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrycourtname() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrycourtnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrycourtname' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrycourtnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrydateinvoiced() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrydateinvoicedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrydateinvoiced' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrydateinvoicedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrydatereceived() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrydatereceivedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrydatereceived' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrydatereceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryinrea() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryinreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryinrea' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryinreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryinreaname() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryinreanameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryinreaname' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryinreanameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryinreb() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryinrebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryinreb' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryinrebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryinrebname() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryinrebnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryinrebname' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryinrebnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryinstructions() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryinstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryinstructions' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryinstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryservetoindividual() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryservetoindividualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryservetoindividual' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryservetoindividualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryservetolocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryservetolocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryservetolocation' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryservetolocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrypriority() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrypriorityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrypriority' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrypriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryage() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryage' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrycapacity() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrycapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrycapacity' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrycapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrycomments() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrycommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrycomments' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrycommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrydateserved() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrydateservedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrydateserved' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrydateservedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrydocument() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrydocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrydocument' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrydocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrydescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrydescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrydescription' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrydescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrylocationserved() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrylocationservedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrylocationserved' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrylocationservedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrypersonserved() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrypersonservedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrypersonserved' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrypersonservedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryrace() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryraceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryrace' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryraceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryservername() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryservernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryservername' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryservernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryserverpay() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryserverpayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryserverpay' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryserverpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryserverpaydate() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryserverpaydateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryserverpaydate' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryserverpaydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryservicemethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryservicemethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryservicemethod' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryservicemethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrysex() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrysexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrysex' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrysexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentrytypeofreturn() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentrytypeofreturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentrytypeofreturn' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentrytypeofreturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryweight() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryweightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryweight' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryweightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrysubpoena() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrysubpoenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrysubpoena' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrysubpoenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrysubpoenacharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrysubpoenachargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrysubpoenacharge' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrysubpoenachargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentryprioritycharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentryprioritychargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentryprioritycharge' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentryprioritychargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrycustomadditionalservice() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrycustomadditionalserviceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrycustomadditionalservice' in table 'records' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrycustomadditionalserviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property processentrycustomadditionalservicecharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.processentrycustomadditionalservicechargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'processentrycustomadditionalservicecharge' in table 'records' " & _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.processentrycustomadditionalservicechargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returnentryserverfee() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerecords.returnentryserverfeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returnentryserverfee' in table 'records' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecords.returnentryserverfeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocumentnumberNull() As Boolean
            Return Me.IsNull(Me.tablerecords.documentnumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocumentnumberNull()
            Me(Me.tablerecords.documentnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryclientchargeNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryclientchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryclientchargeNull()
            Me(Me.tablerecords.processentryclientchargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrypaymentdateNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrypaymentdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrypaymentdateNull()
            Me(Me.tablerecords.processentrypaymentdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrypaymentreceivedNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrypaymentreceivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrypaymentreceivedNull()
            Me(Me.tablerecords.processentrypaymentreceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryclientnameNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryclientnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryclientnameNull()
            Me(Me.tablerecords.processentryclientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrycourtcasenumberNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrycourtcasenumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrycourtcasenumberNull()
            Me(Me.tablerecords.processentrycourtcasenumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrycourtdateNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrycourtdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrycourtdateNull()
            Me(Me.tablerecords.processentrycourtdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrycourtnameNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrycourtnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrycourtnameNull()
            Me(Me.tablerecords.processentrycourtnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrydateinvoicedNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrydateinvoicedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrydateinvoicedNull()
            Me(Me.tablerecords.processentrydateinvoicedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrydatereceivedNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrydatereceivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrydatereceivedNull()
            Me(Me.tablerecords.processentrydatereceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryinreaNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryinreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryinreaNull()
            Me(Me.tablerecords.processentryinreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryinreanameNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryinreanameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryinreanameNull()
            Me(Me.tablerecords.processentryinreanameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryinrebNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryinrebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryinrebNull()
            Me(Me.tablerecords.processentryinrebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryinrebnameNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryinrebnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryinrebnameNull()
            Me(Me.tablerecords.processentryinrebnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryinstructionsNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryinstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryinstructionsNull()
            Me(Me.tablerecords.processentryinstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryservetoindividualNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryservetoindividualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryservetoindividualNull()
            Me(Me.tablerecords.processentryservetoindividualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryservetolocationNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryservetolocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryservetolocationNull()
            Me(Me.tablerecords.processentryservetolocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrypriorityNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrypriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrypriorityNull()
            Me(Me.tablerecords.processentrypriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryageNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryageNull()
            Me(Me.tablerecords.returnentryageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrycapacityNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrycapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrycapacityNull()
            Me(Me.tablerecords.returnentrycapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrycommentsNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrycommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrycommentsNull()
            Me(Me.tablerecords.returnentrycommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrydateservedNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrydateservedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrydateservedNull()
            Me(Me.tablerecords.returnentrydateservedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrydocumentNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrydocumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrydocumentNull()
            Me(Me.tablerecords.returnentrydocumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrydescriptionNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrydescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrydescriptionNull()
            Me(Me.tablerecords.returnentrydescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrylocationservedNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrylocationservedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrylocationservedNull()
            Me(Me.tablerecords.returnentrylocationservedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrypersonservedNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrypersonservedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrypersonservedNull()
            Me(Me.tablerecords.returnentrypersonservedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryraceNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryraceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryraceNull()
            Me(Me.tablerecords.returnentryraceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryservernameNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryservernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryservernameNull()
            Me(Me.tablerecords.returnentryservernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryserverpayNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryserverpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryserverpayNull()
            Me(Me.tablerecords.returnentryserverpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryserverpaydateNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryserverpaydateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryserverpaydateNull()
            Me(Me.tablerecords.returnentryserverpaydateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryservicemethodNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryservicemethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryservicemethodNull()
            Me(Me.tablerecords.returnentryservicemethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrysexNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrysexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrysexNull()
            Me(Me.tablerecords.returnentrysexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentrytypeofreturnNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentrytypeofreturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentrytypeofreturnNull()
            Me(Me.tablerecords.returnentrytypeofreturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryweightNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryweightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryweightNull()
            Me(Me.tablerecords.returnentryweightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrysubpoenaNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrysubpoenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrysubpoenaNull()
            Me(Me.tablerecords.processentrysubpoenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrysubpoenachargeNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrysubpoenachargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrysubpoenachargeNull()
            Me(Me.tablerecords.processentrysubpoenachargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentryprioritychargeNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentryprioritychargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentryprioritychargeNull()
            Me(Me.tablerecords.processentryprioritychargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrycustomadditionalserviceNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrycustomadditionalserviceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrycustomadditionalserviceNull()
            Me(Me.tablerecords.processentrycustomadditionalserviceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprocessentrycustomadditionalservicechargeNull() As Boolean
            Return Me.IsNull(Me.tablerecords.processentrycustomadditionalservicechargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprocessentrycustomadditionalservicechargeNull()
            Me(Me.tablerecords.processentrycustomadditionalservicechargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnentryserverfeeNull() As Boolean
            Return Me.IsNull(Me.tablerecords.returnentryserverfeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnentryserverfeeNull()
            Me(Me.tablerecords.returnentryserverfeeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class recordsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As recordsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As recordsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As recordsRow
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
