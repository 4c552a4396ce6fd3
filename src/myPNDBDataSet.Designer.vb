'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("myPNDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class myPNDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblOption As tblOptionDataTable
    
    Private tabletblPNDB As tblPNDBDataTable
    
    Private tabletblTag As tblTagDataTable
    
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
            If (Not (ds.Tables("tblOption")) Is Nothing) Then
                MyBase.Tables.Add(New tblOptionDataTable(ds.Tables("tblOption")))
            End If
            If (Not (ds.Tables("tblPNDB")) Is Nothing) Then
                MyBase.Tables.Add(New tblPNDBDataTable(ds.Tables("tblPNDB")))
            End If
            If (Not (ds.Tables("tblTag")) Is Nothing) Then
                MyBase.Tables.Add(New tblTagDataTable(ds.Tables("tblTag")))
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
    Public ReadOnly Property tblOption() As tblOptionDataTable
        Get
            Return Me.tabletblOption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPNDB() As tblPNDBDataTable
        Get
            Return Me.tabletblPNDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTag() As tblTagDataTable
        Get
            Return Me.tabletblTag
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
        Dim cln As myPNDBDataSet = CType(MyBase.Clone,myPNDBDataSet)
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
            If (Not (ds.Tables("tblOption")) Is Nothing) Then
                MyBase.Tables.Add(New tblOptionDataTable(ds.Tables("tblOption")))
            End If
            If (Not (ds.Tables("tblPNDB")) Is Nothing) Then
                MyBase.Tables.Add(New tblPNDBDataTable(ds.Tables("tblPNDB")))
            End If
            If (Not (ds.Tables("tblTag")) Is Nothing) Then
                MyBase.Tables.Add(New tblTagDataTable(ds.Tables("tblTag")))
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
        Me.tabletblOption = CType(MyBase.Tables("tblOption"),tblOptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOption) Is Nothing) Then
                Me.tabletblOption.InitVars
            End If
        End If
        Me.tabletblPNDB = CType(MyBase.Tables("tblPNDB"),tblPNDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPNDB) Is Nothing) Then
                Me.tabletblPNDB.InitVars
            End If
        End If
        Me.tabletblTag = CType(MyBase.Tables("tblTag"),tblTagDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTag) Is Nothing) Then
                Me.tabletblTag.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "myPNDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/myPNDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblOption = New tblOptionDataTable()
        MyBase.Tables.Add(Me.tabletblOption)
        Me.tabletblPNDB = New tblPNDBDataTable()
        MyBase.Tables.Add(Me.tabletblPNDB)
        Me.tabletblTag = New tblTagDataTable()
        MyBase.Tables.Add(Me.tabletblTag)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblOption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPNDB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTag() As Boolean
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
        Dim ds As myPNDBDataSet = New myPNDBDataSet()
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
    
    Public Delegate Sub tblOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOptionRowChangeEvent)
    
    Public Delegate Sub tblPNDBRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPNDBRowChangeEvent)
    
    Public Delegate Sub tblTagRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTagRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOptionID As Global.System.Data.DataColumn
        
        Private columnDateTime1Name As Global.System.Data.DataColumn
        
        Private columnDateTime2Name As Global.System.Data.DataColumn
        
        Private columnDateTime3Name As Global.System.Data.DataColumn
        
        Private columnTitle1Name As Global.System.Data.DataColumn
        
        Private columnTitle2Name As Global.System.Data.DataColumn
        
        Private columnTitle3Name As Global.System.Data.DataColumn
        
        Private columnTitle4Name As Global.System.Data.DataColumn
        
        Private columnTitle5Name As Global.System.Data.DataColumn
        
        Private columnTitle6Name As Global.System.Data.DataColumn
        
        Private columnTitle7Name As Global.System.Data.DataColumn
        
        Private columnTitle8Name As Global.System.Data.DataColumn
        
        Private columnDateTime1Witdh As Global.System.Data.DataColumn
        
        Private columnDateTime2Witdh As Global.System.Data.DataColumn
        
        Private columnDateTime3Witdh As Global.System.Data.DataColumn
        
        Private columnTitle1Witdh As Global.System.Data.DataColumn
        
        Private columnTitle2Witdh As Global.System.Data.DataColumn
        
        Private columnTitle3Witdh As Global.System.Data.DataColumn
        
        Private columnTitle4Witdh As Global.System.Data.DataColumn
        
        Private columnTitle5Witdh As Global.System.Data.DataColumn
        
        Private columnTitle6Witdh As Global.System.Data.DataColumn
        
        Private columnTitle7Witdh As Global.System.Data.DataColumn
        
        Private columnTitle8Witdh As Global.System.Data.DataColumn
        
        Private columnSortKey1Name As Global.System.Data.DataColumn
        
        Private columnSortKey2Name As Global.System.Data.DataColumn
        
        Private columnSortKey3Name As Global.System.Data.DataColumn
        
        Private columnSortKey1 As Global.System.Data.DataColumn
        
        Private columnSortKey2 As Global.System.Data.DataColumn
        
        Private columnSortKey3 As Global.System.Data.DataColumn
        
        Private columnFontName1 As Global.System.Data.DataColumn
        
        Private columnFontSize1 As Global.System.Data.DataColumn
        
        Private columnFontStile1 As Global.System.Data.DataColumn
        
        Private columnTemplate1 As Global.System.Data.DataColumn
        
        Private columnDateTime1Auto As Global.System.Data.DataColumn
        
        Private columnDateTime2Auto As Global.System.Data.DataColumn
        
        Private columnDateTime3Auto As Global.System.Data.DataColumn
        
        Private columnDateTime1WitdhPC As Global.System.Data.DataColumn
        
        Private columnDateTime2WitdhPC As Global.System.Data.DataColumn
        
        Private columnDateTime3WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle1WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle2WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle3WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle4WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle5WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle6WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle7WitdhPC As Global.System.Data.DataColumn
        
        Private columnTitle8WitdhPC As Global.System.Data.DataColumn
        
        Private columnFontName1PC As Global.System.Data.DataColumn
        
        Private columnFontSize1PC As Global.System.Data.DataColumn
        
        Private columnFontStile1PC As Global.System.Data.DataColumn
        
        Private columnTitleNameViewText1 As Global.System.Data.DataColumn
        
        Private columnTitleNameViewText2 As Global.System.Data.DataColumn
        
        Private columnTitleNameViewCR As Global.System.Data.DataColumn
        
        Private columnDateTimeNameViewText1 As Global.System.Data.DataColumn
        
        Private columnDateTimeNameViewText2 As Global.System.Data.DataColumn
        
        Private columnDateTimeNameViewCR As Global.System.Data.DataColumn
        
        Private columnDateTimeViewPosition As Global.System.Data.DataColumn
        
        Private columnNoteNameViewText1 As Global.System.Data.DataColumn
        
        Private columnNoteNameViewText2 As Global.System.Data.DataColumn
        
        Private columnNoteNameViewCR As Global.System.Data.DataColumn
        
        Private columnNote1Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOption"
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
        Public ReadOnly Property OptionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime3Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle3Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title4NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle4Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title5NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle5Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title6NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle6Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title7NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle7Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title8NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle8Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime1WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime1Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime2WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime2Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime3WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime3Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title1WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle1Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title2WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle2Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title3WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle3Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title4WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle4Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title5WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle5Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title6WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle6Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title7WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle7Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title8WitdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle8Witdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortKey1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortKey1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortKey2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortKey2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortKey3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortKey3Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortKey1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortKey1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortKey2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortKey2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortKey3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortKey3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontSize1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontSize1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontStile1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontStile1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Template1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime1AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime1Auto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime2AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime2Auto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime3AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime3Auto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime1WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime1WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime2WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime2WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime3WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime3WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title1WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle1WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title2WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle2WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title3WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle3WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title4WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle4WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title5WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle5WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title6WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle6WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title7WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle7WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title8WitdhPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle8WitdhPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontName1PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontName1PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontSize1PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontSize1PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FontStile1PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFontStile1PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleNameViewText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleNameViewText1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleNameViewText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleNameViewText2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleNameViewCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleNameViewCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeNameViewText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeNameViewText1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeNameViewText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeNameViewText2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeNameViewCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeNameViewCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeViewPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeViewPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteNameViewText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteNameViewText1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteNameViewText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteNameViewText2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteNameViewCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteNameViewCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Note1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote1Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOptionRow
            Get
                Return CType(Me.Rows(index),tblOptionRow)
            End Get
        End Property
        
        Public Event tblOptionRowChanging As tblOptionRowChangeEventHandler
        
        Public Event tblOptionRowChanged As tblOptionRowChangeEventHandler
        
        Public Event tblOptionRowDeleting As tblOptionRowChangeEventHandler
        
        Public Event tblOptionRowDeleted As tblOptionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOptionRow(ByVal row As tblOptionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOptionRow( _
                    ByVal OptionID As Short,  _
                    ByVal DateTime1Name As String,  _
                    ByVal DateTime2Name As String,  _
                    ByVal DateTime3Name As String,  _
                    ByVal Title1Name As String,  _
                    ByVal Title2Name As String,  _
                    ByVal Title3Name As String,  _
                    ByVal Title4Name As String,  _
                    ByVal Title5Name As String,  _
                    ByVal Title6Name As String,  _
                    ByVal Title7Name As String,  _
                    ByVal Title8Name As String,  _
                    ByVal DateTime1Witdh As Short,  _
                    ByVal DateTime2Witdh As Short,  _
                    ByVal DateTime3Witdh As Short,  _
                    ByVal Title1Witdh As Short,  _
                    ByVal Title2Witdh As Short,  _
                    ByVal Title3Witdh As Short,  _
                    ByVal Title4Witdh As Short,  _
                    ByVal Title5Witdh As Short,  _
                    ByVal Title6Witdh As Short,  _
                    ByVal Title7Witdh As Short,  _
                    ByVal Title8Witdh As Short,  _
                    ByVal SortKey1Name As String,  _
                    ByVal SortKey2Name As String,  _
                    ByVal SortKey3Name As String,  _
                    ByVal SortKey1 As String,  _
                    ByVal SortKey2 As String,  _
                    ByVal SortKey3 As String,  _
                    ByVal FontName1 As String,  _
                    ByVal FontSize1 As Short,  _
                    ByVal FontStile1 As String,  _
                    ByVal Template1 As String,  _
                    ByVal DateTime1Auto As String,  _
                    ByVal DateTime2Auto As String,  _
                    ByVal DateTime3Auto As String,  _
                    ByVal DateTime1WitdhPC As Short,  _
                    ByVal DateTime2WitdhPC As Short,  _
                    ByVal DateTime3WitdhPC As Short,  _
                    ByVal Title1WitdhPC As Short,  _
                    ByVal Title2WitdhPC As Short,  _
                    ByVal Title3WitdhPC As Short,  _
                    ByVal Title4WitdhPC As Short,  _
                    ByVal Title5WitdhPC As Short,  _
                    ByVal Title6WitdhPC As Short,  _
                    ByVal Title7WitdhPC As Short,  _
                    ByVal Title8WitdhPC As Short,  _
                    ByVal FontName1PC As String,  _
                    ByVal FontSize1PC As Short,  _
                    ByVal FontStile1PC As String,  _
                    ByVal TitleNameViewText1 As String,  _
                    ByVal TitleNameViewText2 As String,  _
                    ByVal TitleNameViewCR As Boolean,  _
                    ByVal DateTimeNameViewText1 As String,  _
                    ByVal DateTimeNameViewText2 As String,  _
                    ByVal DateTimeNameViewCR As Boolean,  _
                    ByVal DateTimeViewPosition As String,  _
                    ByVal NoteNameViewText1 As String,  _
                    ByVal NoteNameViewText2 As String,  _
                    ByVal NoteNameViewCR As Boolean,  _
                    ByVal Note1Name As String) As tblOptionRow
            Dim rowtblOptionRow As tblOptionRow = CType(Me.NewRow,tblOptionRow)
            Dim columnValuesArray() As Object = New Object() {OptionID, DateTime1Name, DateTime2Name, DateTime3Name, Title1Name, Title2Name, Title3Name, Title4Name, Title5Name, Title6Name, Title7Name, Title8Name, DateTime1Witdh, DateTime2Witdh, DateTime3Witdh, Title1Witdh, Title2Witdh, Title3Witdh, Title4Witdh, Title5Witdh, Title6Witdh, Title7Witdh, Title8Witdh, SortKey1Name, SortKey2Name, SortKey3Name, SortKey1, SortKey2, SortKey3, FontName1, FontSize1, FontStile1, Template1, DateTime1Auto, DateTime2Auto, DateTime3Auto, DateTime1WitdhPC, DateTime2WitdhPC, DateTime3WitdhPC, Title1WitdhPC, Title2WitdhPC, Title3WitdhPC, Title4WitdhPC, Title5WitdhPC, Title6WitdhPC, Title7WitdhPC, Title8WitdhPC, FontName1PC, FontSize1PC, FontStile1PC, TitleNameViewText1, TitleNameViewText2, TitleNameViewCR, DateTimeNameViewText1, DateTimeNameViewText2, DateTimeNameViewCR, DateTimeViewPosition, NoteNameViewText1, NoteNameViewText2, NoteNameViewCR, Note1Name}
            rowtblOptionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOptionRow)
            Return rowtblOptionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOptionID(ByVal OptionID As Short) As tblOptionRow
            Return CType(Me.Rows.Find(New Object() {OptionID}),tblOptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOptionDataTable = CType(MyBase.Clone,tblOptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOptionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOptionID = MyBase.Columns("OptionID")
            Me.columnDateTime1Name = MyBase.Columns("DateTime1Name")
            Me.columnDateTime2Name = MyBase.Columns("DateTime2Name")
            Me.columnDateTime3Name = MyBase.Columns("DateTime3Name")
            Me.columnTitle1Name = MyBase.Columns("Title1Name")
            Me.columnTitle2Name = MyBase.Columns("Title2Name")
            Me.columnTitle3Name = MyBase.Columns("Title3Name")
            Me.columnTitle4Name = MyBase.Columns("Title4Name")
            Me.columnTitle5Name = MyBase.Columns("Title5Name")
            Me.columnTitle6Name = MyBase.Columns("Title6Name")
            Me.columnTitle7Name = MyBase.Columns("Title7Name")
            Me.columnTitle8Name = MyBase.Columns("Title8Name")
            Me.columnDateTime1Witdh = MyBase.Columns("DateTime1Witdh")
            Me.columnDateTime2Witdh = MyBase.Columns("DateTime2Witdh")
            Me.columnDateTime3Witdh = MyBase.Columns("DateTime3Witdh")
            Me.columnTitle1Witdh = MyBase.Columns("Title1Witdh")
            Me.columnTitle2Witdh = MyBase.Columns("Title2Witdh")
            Me.columnTitle3Witdh = MyBase.Columns("Title3Witdh")
            Me.columnTitle4Witdh = MyBase.Columns("Title4Witdh")
            Me.columnTitle5Witdh = MyBase.Columns("Title5Witdh")
            Me.columnTitle6Witdh = MyBase.Columns("Title6Witdh")
            Me.columnTitle7Witdh = MyBase.Columns("Title7Witdh")
            Me.columnTitle8Witdh = MyBase.Columns("Title8Witdh")
            Me.columnSortKey1Name = MyBase.Columns("SortKey1Name")
            Me.columnSortKey2Name = MyBase.Columns("SortKey2Name")
            Me.columnSortKey3Name = MyBase.Columns("SortKey3Name")
            Me.columnSortKey1 = MyBase.Columns("SortKey1")
            Me.columnSortKey2 = MyBase.Columns("SortKey2")
            Me.columnSortKey3 = MyBase.Columns("SortKey3")
            Me.columnFontName1 = MyBase.Columns("FontName1")
            Me.columnFontSize1 = MyBase.Columns("FontSize1")
            Me.columnFontStile1 = MyBase.Columns("FontStile1")
            Me.columnTemplate1 = MyBase.Columns("Template1")
            Me.columnDateTime1Auto = MyBase.Columns("DateTime1Auto")
            Me.columnDateTime2Auto = MyBase.Columns("DateTime2Auto")
            Me.columnDateTime3Auto = MyBase.Columns("DateTime3Auto")
            Me.columnDateTime1WitdhPC = MyBase.Columns("DateTime1WitdhPC")
            Me.columnDateTime2WitdhPC = MyBase.Columns("DateTime2WitdhPC")
            Me.columnDateTime3WitdhPC = MyBase.Columns("DateTime3WitdhPC")
            Me.columnTitle1WitdhPC = MyBase.Columns("Title1WitdhPC")
            Me.columnTitle2WitdhPC = MyBase.Columns("Title2WitdhPC")
            Me.columnTitle3WitdhPC = MyBase.Columns("Title3WitdhPC")
            Me.columnTitle4WitdhPC = MyBase.Columns("Title4WitdhPC")
            Me.columnTitle5WitdhPC = MyBase.Columns("Title5WitdhPC")
            Me.columnTitle6WitdhPC = MyBase.Columns("Title6WitdhPC")
            Me.columnTitle7WitdhPC = MyBase.Columns("Title7WitdhPC")
            Me.columnTitle8WitdhPC = MyBase.Columns("Title8WitdhPC")
            Me.columnFontName1PC = MyBase.Columns("FontName1PC")
            Me.columnFontSize1PC = MyBase.Columns("FontSize1PC")
            Me.columnFontStile1PC = MyBase.Columns("FontStile1PC")
            Me.columnTitleNameViewText1 = MyBase.Columns("TitleNameViewText1")
            Me.columnTitleNameViewText2 = MyBase.Columns("TitleNameViewText2")
            Me.columnTitleNameViewCR = MyBase.Columns("TitleNameViewCR")
            Me.columnDateTimeNameViewText1 = MyBase.Columns("DateTimeNameViewText1")
            Me.columnDateTimeNameViewText2 = MyBase.Columns("DateTimeNameViewText2")
            Me.columnDateTimeNameViewCR = MyBase.Columns("DateTimeNameViewCR")
            Me.columnDateTimeViewPosition = MyBase.Columns("DateTimeViewPosition")
            Me.columnNoteNameViewText1 = MyBase.Columns("NoteNameViewText1")
            Me.columnNoteNameViewText2 = MyBase.Columns("NoteNameViewText2")
            Me.columnNoteNameViewCR = MyBase.Columns("NoteNameViewCR")
            Me.columnNote1Name = MyBase.Columns("Note1Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOptionID = New Global.System.Data.DataColumn("OptionID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionID)
            Me.columnDateTime1Name = New Global.System.Data.DataColumn("DateTime1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime1Name)
            Me.columnDateTime2Name = New Global.System.Data.DataColumn("DateTime2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime2Name)
            Me.columnDateTime3Name = New Global.System.Data.DataColumn("DateTime3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime3Name)
            Me.columnTitle1Name = New Global.System.Data.DataColumn("Title1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle1Name)
            Me.columnTitle2Name = New Global.System.Data.DataColumn("Title2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle2Name)
            Me.columnTitle3Name = New Global.System.Data.DataColumn("Title3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle3Name)
            Me.columnTitle4Name = New Global.System.Data.DataColumn("Title4Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle4Name)
            Me.columnTitle5Name = New Global.System.Data.DataColumn("Title5Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle5Name)
            Me.columnTitle6Name = New Global.System.Data.DataColumn("Title6Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle6Name)
            Me.columnTitle7Name = New Global.System.Data.DataColumn("Title7Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle7Name)
            Me.columnTitle8Name = New Global.System.Data.DataColumn("Title8Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle8Name)
            Me.columnDateTime1Witdh = New Global.System.Data.DataColumn("DateTime1Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime1Witdh)
            Me.columnDateTime2Witdh = New Global.System.Data.DataColumn("DateTime2Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime2Witdh)
            Me.columnDateTime3Witdh = New Global.System.Data.DataColumn("DateTime3Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime3Witdh)
            Me.columnTitle1Witdh = New Global.System.Data.DataColumn("Title1Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle1Witdh)
            Me.columnTitle2Witdh = New Global.System.Data.DataColumn("Title2Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle2Witdh)
            Me.columnTitle3Witdh = New Global.System.Data.DataColumn("Title3Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle3Witdh)
            Me.columnTitle4Witdh = New Global.System.Data.DataColumn("Title4Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle4Witdh)
            Me.columnTitle5Witdh = New Global.System.Data.DataColumn("Title5Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle5Witdh)
            Me.columnTitle6Witdh = New Global.System.Data.DataColumn("Title6Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle6Witdh)
            Me.columnTitle7Witdh = New Global.System.Data.DataColumn("Title7Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle7Witdh)
            Me.columnTitle8Witdh = New Global.System.Data.DataColumn("Title8Witdh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle8Witdh)
            Me.columnSortKey1Name = New Global.System.Data.DataColumn("SortKey1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortKey1Name)
            Me.columnSortKey2Name = New Global.System.Data.DataColumn("SortKey2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortKey2Name)
            Me.columnSortKey3Name = New Global.System.Data.DataColumn("SortKey3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortKey3Name)
            Me.columnSortKey1 = New Global.System.Data.DataColumn("SortKey1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortKey1)
            Me.columnSortKey2 = New Global.System.Data.DataColumn("SortKey2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortKey2)
            Me.columnSortKey3 = New Global.System.Data.DataColumn("SortKey3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortKey3)
            Me.columnFontName1 = New Global.System.Data.DataColumn("FontName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontName1)
            Me.columnFontSize1 = New Global.System.Data.DataColumn("FontSize1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontSize1)
            Me.columnFontStile1 = New Global.System.Data.DataColumn("FontStile1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontStile1)
            Me.columnTemplate1 = New Global.System.Data.DataColumn("Template1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplate1)
            Me.columnDateTime1Auto = New Global.System.Data.DataColumn("DateTime1Auto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime1Auto)
            Me.columnDateTime2Auto = New Global.System.Data.DataColumn("DateTime2Auto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime2Auto)
            Me.columnDateTime3Auto = New Global.System.Data.DataColumn("DateTime3Auto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime3Auto)
            Me.columnDateTime1WitdhPC = New Global.System.Data.DataColumn("DateTime1WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime1WitdhPC)
            Me.columnDateTime2WitdhPC = New Global.System.Data.DataColumn("DateTime2WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime2WitdhPC)
            Me.columnDateTime3WitdhPC = New Global.System.Data.DataColumn("DateTime3WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime3WitdhPC)
            Me.columnTitle1WitdhPC = New Global.System.Data.DataColumn("Title1WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle1WitdhPC)
            Me.columnTitle2WitdhPC = New Global.System.Data.DataColumn("Title2WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle2WitdhPC)
            Me.columnTitle3WitdhPC = New Global.System.Data.DataColumn("Title3WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle3WitdhPC)
            Me.columnTitle4WitdhPC = New Global.System.Data.DataColumn("Title4WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle4WitdhPC)
            Me.columnTitle5WitdhPC = New Global.System.Data.DataColumn("Title5WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle5WitdhPC)
            Me.columnTitle6WitdhPC = New Global.System.Data.DataColumn("Title6WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle6WitdhPC)
            Me.columnTitle7WitdhPC = New Global.System.Data.DataColumn("Title7WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle7WitdhPC)
            Me.columnTitle8WitdhPC = New Global.System.Data.DataColumn("Title8WitdhPC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle8WitdhPC)
            Me.columnFontName1PC = New Global.System.Data.DataColumn("FontName1PC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontName1PC)
            Me.columnFontSize1PC = New Global.System.Data.DataColumn("FontSize1PC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontSize1PC)
            Me.columnFontStile1PC = New Global.System.Data.DataColumn("FontStile1PC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontStile1PC)
            Me.columnTitleNameViewText1 = New Global.System.Data.DataColumn("TitleNameViewText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleNameViewText1)
            Me.columnTitleNameViewText2 = New Global.System.Data.DataColumn("TitleNameViewText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleNameViewText2)
            Me.columnTitleNameViewCR = New Global.System.Data.DataColumn("TitleNameViewCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleNameViewCR)
            Me.columnDateTimeNameViewText1 = New Global.System.Data.DataColumn("DateTimeNameViewText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeNameViewText1)
            Me.columnDateTimeNameViewText2 = New Global.System.Data.DataColumn("DateTimeNameViewText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeNameViewText2)
            Me.columnDateTimeNameViewCR = New Global.System.Data.DataColumn("DateTimeNameViewCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeNameViewCR)
            Me.columnDateTimeViewPosition = New Global.System.Data.DataColumn("DateTimeViewPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeViewPosition)
            Me.columnNoteNameViewText1 = New Global.System.Data.DataColumn("NoteNameViewText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteNameViewText1)
            Me.columnNoteNameViewText2 = New Global.System.Data.DataColumn("NoteNameViewText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteNameViewText2)
            Me.columnNoteNameViewCR = New Global.System.Data.DataColumn("NoteNameViewCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteNameViewCR)
            Me.columnNote1Name = New Global.System.Data.DataColumn("Note1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote1Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOptionID}, true))
            Me.columnOptionID.AllowDBNull = false
            Me.columnOptionID.Unique = true
            Me.columnDateTime1Name.MaxLength = 10
            Me.columnDateTime2Name.MaxLength = 10
            Me.columnDateTime3Name.MaxLength = 10
            Me.columnTitle1Name.MaxLength = 10
            Me.columnTitle2Name.MaxLength = 10
            Me.columnTitle3Name.MaxLength = 10
            Me.columnTitle4Name.MaxLength = 10
            Me.columnTitle5Name.MaxLength = 10
            Me.columnTitle6Name.MaxLength = 10
            Me.columnTitle7Name.MaxLength = 10
            Me.columnTitle8Name.MaxLength = 10
            Me.columnSortKey1Name.MaxLength = 10
            Me.columnSortKey2Name.MaxLength = 10
            Me.columnSortKey3Name.MaxLength = 10
            Me.columnSortKey1.MaxLength = 10
            Me.columnSortKey2.MaxLength = 10
            Me.columnSortKey3.MaxLength = 10
            Me.columnFontName1.MaxLength = 20
            Me.columnFontStile1.MaxLength = 10
            Me.columnTemplate1.MaxLength = 100
            Me.columnDateTime1Auto.MaxLength = 10
            Me.columnDateTime2Auto.MaxLength = 10
            Me.columnDateTime3Auto.MaxLength = 10
            Me.columnFontName1PC.MaxLength = 20
            Me.columnFontStile1PC.MaxLength = 10
            Me.columnTitleNameViewText1.MaxLength = 10
            Me.columnTitleNameViewText2.MaxLength = 10
            Me.columnDateTimeNameViewText1.MaxLength = 10
            Me.columnDateTimeNameViewText2.MaxLength = 10
            Me.columnDateTimeViewPosition.MaxLength = 10
            Me.columnNoteNameViewText1.MaxLength = 10
            Me.columnNoteNameViewText2.MaxLength = 10
            Me.columnNote1Name.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblOptionRow() As tblOptionRow
            Return CType(Me.NewRow,tblOptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOptionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblOptionRowChangedEvent) Is Nothing) Then
                RaiseEvent tblOptionRowChanged(Me, New tblOptionRowChangeEvent(CType(e.Row,tblOptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblOptionRowChangingEvent) Is Nothing) Then
                RaiseEvent tblOptionRowChanging(Me, New tblOptionRowChangeEvent(CType(e.Row,tblOptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblOptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblOptionRowDeleted(Me, New tblOptionRowChangeEvent(CType(e.Row,tblOptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblOptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblOptionRowDeleting(Me, New tblOptionRowChangeEvent(CType(e.Row,tblOptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblOptionRow(ByVal row As tblOptionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As myPNDBDataSet = New myPNDBDataSet()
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
            attribute2.FixedValue = "tblOptionDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPNDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPNDBID As Global.System.Data.DataColumn
        
        Private columnDateTime1 As Global.System.Data.DataColumn
        
        Private columnDateTime2 As Global.System.Data.DataColumn
        
        Private columnDateTime3 As Global.System.Data.DataColumn
        
        Private columnTitle1 As Global.System.Data.DataColumn
        
        Private columnTitle2 As Global.System.Data.DataColumn
        
        Private columnTitle3 As Global.System.Data.DataColumn
        
        Private columnTitle4 As Global.System.Data.DataColumn
        
        Private columnTitle5 As Global.System.Data.DataColumn
        
        Private columnTitle6 As Global.System.Data.DataColumn
        
        Private columnTitle7 As Global.System.Data.DataColumn
        
        Private columnTitle8 As Global.System.Data.DataColumn
        
        Private columnNote1 As Global.System.Data.DataColumn
        
        Private columnTag1 As Global.System.Data.DataColumn
        
        Private columnPicture1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPNDB"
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
        Public ReadOnly Property PNDBIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNDBID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTime3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Note1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Picture1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPNDBRow
            Get
                Return CType(Me.Rows(index),tblPNDBRow)
            End Get
        End Property
        
        Public Event tblPNDBRowChanging As tblPNDBRowChangeEventHandler
        
        Public Event tblPNDBRowChanged As tblPNDBRowChangeEventHandler
        
        Public Event tblPNDBRowDeleting As tblPNDBRowChangeEventHandler
        
        Public Event tblPNDBRowDeleted As tblPNDBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPNDBRow(ByVal row As tblPNDBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPNDBRow( _
                    ByVal PNDBID As Integer,  _
                    ByVal DateTime1 As Date,  _
                    ByVal DateTime2 As Date,  _
                    ByVal DateTime3 As Date,  _
                    ByVal Title1 As String,  _
                    ByVal Title2 As String,  _
                    ByVal Title3 As String,  _
                    ByVal Title4 As String,  _
                    ByVal Title5 As String,  _
                    ByVal Title6 As String,  _
                    ByVal Title7 As String,  _
                    ByVal Title8 As String,  _
                    ByVal Note1 As String,  _
                    ByVal Tag1 As String,  _
                    ByVal Picture1 As Byte()) As tblPNDBRow
            Dim rowtblPNDBRow As tblPNDBRow = CType(Me.NewRow,tblPNDBRow)
            Dim columnValuesArray() As Object = New Object() {PNDBID, DateTime1, DateTime2, DateTime3, Title1, Title2, Title3, Title4, Title5, Title6, Title7, Title8, Note1, Tag1, Picture1}
            rowtblPNDBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPNDBRow)
            Return rowtblPNDBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPNDBID(ByVal PNDBID As Integer) As tblPNDBRow
            Return CType(Me.Rows.Find(New Object() {PNDBID}),tblPNDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPNDBDataTable = CType(MyBase.Clone,tblPNDBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPNDBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPNDBID = MyBase.Columns("PNDBID")
            Me.columnDateTime1 = MyBase.Columns("DateTime1")
            Me.columnDateTime2 = MyBase.Columns("DateTime2")
            Me.columnDateTime3 = MyBase.Columns("DateTime3")
            Me.columnTitle1 = MyBase.Columns("Title1")
            Me.columnTitle2 = MyBase.Columns("Title2")
            Me.columnTitle3 = MyBase.Columns("Title3")
            Me.columnTitle4 = MyBase.Columns("Title4")
            Me.columnTitle5 = MyBase.Columns("Title5")
            Me.columnTitle6 = MyBase.Columns("Title6")
            Me.columnTitle7 = MyBase.Columns("Title7")
            Me.columnTitle8 = MyBase.Columns("Title8")
            Me.columnNote1 = MyBase.Columns("Note1")
            Me.columnTag1 = MyBase.Columns("Tag1")
            Me.columnPicture1 = MyBase.Columns("Picture1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPNDBID = New Global.System.Data.DataColumn("PNDBID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNDBID)
            Me.columnDateTime1 = New Global.System.Data.DataColumn("DateTime1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime1)
            Me.columnDateTime2 = New Global.System.Data.DataColumn("DateTime2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime2)
            Me.columnDateTime3 = New Global.System.Data.DataColumn("DateTime3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime3)
            Me.columnTitle1 = New Global.System.Data.DataColumn("Title1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle1)
            Me.columnTitle2 = New Global.System.Data.DataColumn("Title2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle2)
            Me.columnTitle3 = New Global.System.Data.DataColumn("Title3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle3)
            Me.columnTitle4 = New Global.System.Data.DataColumn("Title4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle4)
            Me.columnTitle5 = New Global.System.Data.DataColumn("Title5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle5)
            Me.columnTitle6 = New Global.System.Data.DataColumn("Title6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle6)
            Me.columnTitle7 = New Global.System.Data.DataColumn("Title7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle7)
            Me.columnTitle8 = New Global.System.Data.DataColumn("Title8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle8)
            Me.columnNote1 = New Global.System.Data.DataColumn("Note1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote1)
            Me.columnTag1 = New Global.System.Data.DataColumn("Tag1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag1)
            Me.columnPicture1 = New Global.System.Data.DataColumn("Picture1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPNDBID}, true))
            Me.columnPNDBID.AllowDBNull = false
            Me.columnPNDBID.Unique = true
            Me.columnTitle1.MaxLength = 200
            Me.columnTitle2.MaxLength = 200
            Me.columnTitle3.MaxLength = 200
            Me.columnTitle4.MaxLength = 200
            Me.columnTitle5.MaxLength = 200
            Me.columnTitle6.MaxLength = 200
            Me.columnTitle7.MaxLength = 200
            Me.columnTitle8.MaxLength = 200
            Me.columnNote1.MaxLength = 4000
            Me.columnTag1.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPNDBRow() As tblPNDBRow
            Return CType(Me.NewRow,tblPNDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPNDBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPNDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPNDBRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPNDBRowChanged(Me, New tblPNDBRowChangeEvent(CType(e.Row,tblPNDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPNDBRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPNDBRowChanging(Me, New tblPNDBRowChangeEvent(CType(e.Row,tblPNDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPNDBRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPNDBRowDeleted(Me, New tblPNDBRowChangeEvent(CType(e.Row,tblPNDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPNDBRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPNDBRowDeleting(Me, New tblPNDBRowChangeEvent(CType(e.Row,tblPNDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPNDBRow(ByVal row As tblPNDBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As myPNDBDataSet = New myPNDBDataSet()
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
            attribute2.FixedValue = "tblPNDBDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTagDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTagID As Global.System.Data.DataColumn
        
        Private columnTagSortKey As Global.System.Data.DataColumn
        
        Private columnTagName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTag"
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
        Public ReadOnly Property TagIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagSortKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagSortKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTagRow
            Get
                Return CType(Me.Rows(index),tblTagRow)
            End Get
        End Property
        
        Public Event tblTagRowChanging As tblTagRowChangeEventHandler
        
        Public Event tblTagRowChanged As tblTagRowChangeEventHandler
        
        Public Event tblTagRowDeleting As tblTagRowChangeEventHandler
        
        Public Event tblTagRowDeleted As tblTagRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTagRow(ByVal row As tblTagRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTagRow(ByVal TagID As String, ByVal TagSortKey As Integer, ByVal TagName As String) As tblTagRow
            Dim rowtblTagRow As tblTagRow = CType(Me.NewRow,tblTagRow)
            Dim columnValuesArray() As Object = New Object() {TagID, TagSortKey, TagName}
            rowtblTagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTagRow)
            Return rowtblTagRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTagID(ByVal TagID As String) As tblTagRow
            Return CType(Me.Rows.Find(New Object() {TagID}),tblTagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTagDataTable = CType(MyBase.Clone,tblTagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTagDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTagID = MyBase.Columns("TagID")
            Me.columnTagSortKey = MyBase.Columns("TagSortKey")
            Me.columnTagName = MyBase.Columns("TagName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTagID = New Global.System.Data.DataColumn("TagID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagID)
            Me.columnTagSortKey = New Global.System.Data.DataColumn("TagSortKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagSortKey)
            Me.columnTagName = New Global.System.Data.DataColumn("TagName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTagID}, true))
            Me.columnTagID.AllowDBNull = false
            Me.columnTagID.Unique = true
            Me.columnTagID.MaxLength = 8
            Me.columnTagName.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTagRow() As tblTagRow
            Return CType(Me.NewRow,tblTagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTagRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTagRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTagRowChanged(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTagRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTagRowChanging(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTagRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTagRowDeleted(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTagRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTagRowDeleting(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTagRow(ByVal row As tblTagRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As myPNDBDataSet = New myPNDBDataSet()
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
            attribute2.FixedValue = "tblTagDataTable"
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
    Partial Public Class tblOptionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOption As tblOptionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOption = CType(Me.Table,tblOptionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionID() As Short
            Get
                Return CType(Me(Me.tabletblOption.OptionIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblOption.OptionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime1Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime2Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime3Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title1Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title2Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title3Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title4Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title4NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title5Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title5NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title5Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title5NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title6Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title6NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title6Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title6NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title7Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title7NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title7Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title7NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title8Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title8NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title8Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title8NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime1Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime1WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime1Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime1WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime2Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime2WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime2Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime2WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime3Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime3WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime3Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime3WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title1Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title1WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title1Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title1WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title2Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title2WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title2Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title2WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title3Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title3WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title3Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title3WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title4Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title4WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title4Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title4WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title5Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title5WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title5Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title5WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title6Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title6WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title6Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title6WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title7Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title7WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title7Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title7WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title8Witdh() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title8WitdhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title8Witdh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title8WitdhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortKey1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.SortKey1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'SortKey1Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.SortKey1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortKey2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.SortKey2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'SortKey2Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.SortKey2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortKey3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.SortKey3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'SortKey3Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.SortKey3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortKey1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.SortKey1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'SortKey1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.SortKey1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortKey2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.SortKey2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'SortKey2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.SortKey2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortKey3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.SortKey3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'SortKey3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.SortKey3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontName1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.FontName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'FontName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.FontName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontSize1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.FontSize1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'FontSize1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.FontSize1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontStile1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.FontStile1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'FontStile1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.FontStile1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Template1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Template1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Template1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Template1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime1Auto() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime1AutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime1Auto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime1AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime2Auto() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime2AutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime2Auto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime2AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime3Auto() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime3AutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime3Auto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime3AutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime1WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime1WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime1WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime1WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime2WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime2WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime2WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime2WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime3WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTime3WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTime3WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTime3WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title1WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title1WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title1WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title1WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title2WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title2WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title2WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title2WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title3WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title3WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title3WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title3WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title4WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title4WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title4WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title4WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title5WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title5WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title5WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title5WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title6WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title6WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title6WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title6WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title7WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title7WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title7WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title7WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title8WitdhPC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Title8WitdhPCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Title8WitdhPC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Title8WitdhPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontName1PC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.FontName1PCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'FontName1PC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.FontName1PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontSize1PC() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.FontSize1PCColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'FontSize1PC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.FontSize1PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontStile1PC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.FontStile1PCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'FontStile1PC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.FontStile1PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleNameViewText1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.TitleNameViewText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'TitleNameViewText1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.TitleNameViewText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleNameViewText2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.TitleNameViewText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'TitleNameViewText2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.TitleNameViewText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleNameViewCR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.TitleNameViewCRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'TitleNameViewCR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.TitleNameViewCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeNameViewText1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTimeNameViewText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTimeNameViewText1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTimeNameViewText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeNameViewText2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTimeNameViewText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTimeNameViewText2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTimeNameViewText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeNameViewCR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTimeNameViewCRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTimeNameViewCR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTimeNameViewCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeViewPosition() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.DateTimeViewPositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'DateTimeViewPosition' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.DateTimeViewPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteNameViewText1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.NoteNameViewText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'NoteNameViewText1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.NoteNameViewText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteNameViewText2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.NoteNameViewText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'NoteNameViewText2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.NoteNameViewText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoteNameViewCR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.NoteNameViewCRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'NoteNameViewCR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.NoteNameViewCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOption.Note1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblOption' にある列 'Note1Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOption.Note1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime1NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime1NameNull()
            Me(Me.tabletblOption.DateTime1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime2NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime2NameNull()
            Me(Me.tabletblOption.DateTime2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime3NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime3NameNull()
            Me(Me.tabletblOption.DateTime3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle1NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle1NameNull()
            Me(Me.tabletblOption.Title1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle2NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle2NameNull()
            Me(Me.tabletblOption.Title2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle3NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle3NameNull()
            Me(Me.tabletblOption.Title3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle4NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title4NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle4NameNull()
            Me(Me.tabletblOption.Title4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle5NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title5NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle5NameNull()
            Me(Me.tabletblOption.Title5NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle6NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title6NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle6NameNull()
            Me(Me.tabletblOption.Title6NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle7NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title7NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle7NameNull()
            Me(Me.tabletblOption.Title7NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle8NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title8NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle8NameNull()
            Me(Me.tabletblOption.Title8NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime1WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime1WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime1WitdhNull()
            Me(Me.tabletblOption.DateTime1WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime2WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime2WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime2WitdhNull()
            Me(Me.tabletblOption.DateTime2WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime3WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime3WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime3WitdhNull()
            Me(Me.tabletblOption.DateTime3WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle1WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title1WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle1WitdhNull()
            Me(Me.tabletblOption.Title1WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle2WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title2WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle2WitdhNull()
            Me(Me.tabletblOption.Title2WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle3WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title3WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle3WitdhNull()
            Me(Me.tabletblOption.Title3WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle4WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title4WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle4WitdhNull()
            Me(Me.tabletblOption.Title4WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle5WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title5WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle5WitdhNull()
            Me(Me.tabletblOption.Title5WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle6WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title6WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle6WitdhNull()
            Me(Me.tabletblOption.Title6WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle7WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title7WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle7WitdhNull()
            Me(Me.tabletblOption.Title7WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle8WitdhNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title8WitdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle8WitdhNull()
            Me(Me.tabletblOption.Title8WitdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortKey1NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.SortKey1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortKey1NameNull()
            Me(Me.tabletblOption.SortKey1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortKey2NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.SortKey2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortKey2NameNull()
            Me(Me.tabletblOption.SortKey2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortKey3NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.SortKey3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortKey3NameNull()
            Me(Me.tabletblOption.SortKey3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortKey1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.SortKey1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortKey1Null()
            Me(Me.tabletblOption.SortKey1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortKey2Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.SortKey2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortKey2Null()
            Me(Me.tabletblOption.SortKey2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortKey3Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.SortKey3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortKey3Null()
            Me(Me.tabletblOption.SortKey3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontName1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.FontName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontName1Null()
            Me(Me.tabletblOption.FontName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontSize1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.FontSize1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontSize1Null()
            Me(Me.tabletblOption.FontSize1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontStile1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.FontStile1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontStile1Null()
            Me(Me.tabletblOption.FontStile1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemplate1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.Template1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemplate1Null()
            Me(Me.tabletblOption.Template1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime1AutoNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime1AutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime1AutoNull()
            Me(Me.tabletblOption.DateTime1AutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime2AutoNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime2AutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime2AutoNull()
            Me(Me.tabletblOption.DateTime2AutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime3AutoNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime3AutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime3AutoNull()
            Me(Me.tabletblOption.DateTime3AutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime1WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime1WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime1WitdhPCNull()
            Me(Me.tabletblOption.DateTime1WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime2WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime2WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime2WitdhPCNull()
            Me(Me.tabletblOption.DateTime2WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime3WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTime3WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime3WitdhPCNull()
            Me(Me.tabletblOption.DateTime3WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle1WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title1WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle1WitdhPCNull()
            Me(Me.tabletblOption.Title1WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle2WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title2WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle2WitdhPCNull()
            Me(Me.tabletblOption.Title2WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle3WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title3WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle3WitdhPCNull()
            Me(Me.tabletblOption.Title3WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle4WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title4WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle4WitdhPCNull()
            Me(Me.tabletblOption.Title4WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle5WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title5WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle5WitdhPCNull()
            Me(Me.tabletblOption.Title5WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle6WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title6WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle6WitdhPCNull()
            Me(Me.tabletblOption.Title6WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle7WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title7WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle7WitdhPCNull()
            Me(Me.tabletblOption.Title7WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle8WitdhPCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Title8WitdhPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle8WitdhPCNull()
            Me(Me.tabletblOption.Title8WitdhPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontName1PCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.FontName1PCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontName1PCNull()
            Me(Me.tabletblOption.FontName1PCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontSize1PCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.FontSize1PCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontSize1PCNull()
            Me(Me.tabletblOption.FontSize1PCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontStile1PCNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.FontStile1PCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontStile1PCNull()
            Me(Me.tabletblOption.FontStile1PCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNameViewText1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.TitleNameViewText1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNameViewText1Null()
            Me(Me.tabletblOption.TitleNameViewText1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNameViewText2Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.TitleNameViewText2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNameViewText2Null()
            Me(Me.tabletblOption.TitleNameViewText2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNameViewCRNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.TitleNameViewCRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNameViewCRNull()
            Me(Me.tabletblOption.TitleNameViewCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeNameViewText1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTimeNameViewText1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeNameViewText1Null()
            Me(Me.tabletblOption.DateTimeNameViewText1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeNameViewText2Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTimeNameViewText2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeNameViewText2Null()
            Me(Me.tabletblOption.DateTimeNameViewText2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeNameViewCRNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTimeNameViewCRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeNameViewCRNull()
            Me(Me.tabletblOption.DateTimeNameViewCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeViewPositionNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.DateTimeViewPositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeViewPositionNull()
            Me(Me.tabletblOption.DateTimeViewPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNameViewText1Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.NoteNameViewText1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNameViewText1Null()
            Me(Me.tabletblOption.NoteNameViewText1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNameViewText2Null() As Boolean
            Return Me.IsNull(Me.tabletblOption.NoteNameViewText2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNameViewText2Null()
            Me(Me.tabletblOption.NoteNameViewText2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNameViewCRNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.NoteNameViewCRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNameViewCRNull()
            Me(Me.tabletblOption.NoteNameViewCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNote1NameNull() As Boolean
            Return Me.IsNull(Me.tabletblOption.Note1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNote1NameNull()
            Me(Me.tabletblOption.Note1NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPNDBRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPNDB As tblPNDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPNDB = CType(Me.Table,tblPNDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PNDBID() As Integer
            Get
                Return CType(Me(Me.tabletblPNDB.PNDBIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPNDB.PNDBIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.DateTime1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'DateTime1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.DateTime1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime2() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.DateTime2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'DateTime2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.DateTime2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime3() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.DateTime3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'DateTime3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.DateTime3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Title8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Title8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Title8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Note1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Note1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Note1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Tag1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Tag1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Tag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletblPNDB.Picture1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblPNDB' にある列 'Picture1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPNDB.Picture1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime1Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.DateTime1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime1Null()
            Me(Me.tabletblPNDB.DateTime1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime2Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.DateTime2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime2Null()
            Me(Me.tabletblPNDB.DateTime2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTime3Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.DateTime3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTime3Null()
            Me(Me.tabletblPNDB.DateTime3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle1Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle1Null()
            Me(Me.tabletblPNDB.Title1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle2Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle2Null()
            Me(Me.tabletblPNDB.Title2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle3Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle3Null()
            Me(Me.tabletblPNDB.Title3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle4Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle4Null()
            Me(Me.tabletblPNDB.Title4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle5Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle5Null()
            Me(Me.tabletblPNDB.Title5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle6Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle6Null()
            Me(Me.tabletblPNDB.Title6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle7Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle7Null()
            Me(Me.tabletblPNDB.Title7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle8Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Title8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle8Null()
            Me(Me.tabletblPNDB.Title8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNote1Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Note1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNote1Null()
            Me(Me.tabletblPNDB.Note1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTag1Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Tag1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTag1Null()
            Me(Me.tabletblPNDB.Tag1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPicture1Null() As Boolean
            Return Me.IsNull(Me.tabletblPNDB.Picture1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPicture1Null()
            Me(Me.tabletblPNDB.Picture1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTagRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTag As tblTagDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTag = CType(Me.Table,tblTagDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagID() As String
            Get
                Return CType(Me(Me.tabletblTag.TagIDColumn),String)
            End Get
            Set
                Me(Me.tabletblTag.TagIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagSortKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTag.TagSortKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblTag' にある列 'TagSortKey' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTag.TagSortKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTag.TagNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblTag' にある列 'TagName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTag.TagNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagSortKeyNull() As Boolean
            Return Me.IsNull(Me.tabletblTag.TagSortKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagSortKeyNull()
            Me(Me.tabletblTag.TagSortKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTag.TagNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNameNull()
            Me(Me.tabletblTag.TagNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblOptionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblOptionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblOptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblOptionRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPNDBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPNDBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPNDBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPNDBRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTagRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblTagRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblTagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblTagRow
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
