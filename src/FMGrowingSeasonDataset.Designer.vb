Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FMGrowingSeasonDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class FMGrowingSeasonDataset
    Inherits Global.System.Data.DataSet
    
    Private tableFMGrowingSeason As FMGrowingSeasonDataTable
    
    Private tableFMGrowingSeasonCounty As FMGrowingSeasonCountyDataTable
    
    Private tableFMAgencyGrowingSeasonHeader As FMAgencyGrowingSeasonHeaderDataTable
    
    Private tableFMAgencyGrowingSeasonDetail As FMAgencyGrowingSeasonDetailDataTable
    
    Private tableCountyReadOnly As CountyReadOnlyDataTable
    
    Private relationFK_FMGrowingSeasonCounty_FMGrowingSeason As Global.System.Data.DataRelation
    
    Private relationFK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader As Global.System.Data.DataRelation
    
    Private relationFK_FMGrowingSeason_FMAgencyGrowingSeason As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("FMGrowingSeason")) Is Nothing) Then
                MyBase.Tables.Add(New FMGrowingSeasonDataTable(ds.Tables("FMGrowingSeason")))
            End If
            If (Not (ds.Tables("FMGrowingSeasonCounty")) Is Nothing) Then
                MyBase.Tables.Add(New FMGrowingSeasonCountyDataTable(ds.Tables("FMGrowingSeasonCounty")))
            End If
            If (Not (ds.Tables("FMAgencyGrowingSeasonHeader")) Is Nothing) Then
                MyBase.Tables.Add(New FMAgencyGrowingSeasonHeaderDataTable(ds.Tables("FMAgencyGrowingSeasonHeader")))
            End If
            If (Not (ds.Tables("FMAgencyGrowingSeasonDetail")) Is Nothing) Then
                MyBase.Tables.Add(New FMAgencyGrowingSeasonDetailDataTable(ds.Tables("FMAgencyGrowingSeasonDetail")))
            End If
            If (Not (ds.Tables("CountyReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New CountyReadOnlyDataTable(ds.Tables("CountyReadOnly")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FMGrowingSeason() As FMGrowingSeasonDataTable
        Get
            Return Me.tableFMGrowingSeason
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FMGrowingSeasonCounty() As FMGrowingSeasonCountyDataTable
        Get
            Return Me.tableFMGrowingSeasonCounty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FMAgencyGrowingSeasonHeader() As FMAgencyGrowingSeasonHeaderDataTable
        Get
            Return Me.tableFMAgencyGrowingSeasonHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FMAgencyGrowingSeasonDetail() As FMAgencyGrowingSeasonDetailDataTable
        Get
            Return Me.tableFMAgencyGrowingSeasonDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CountyReadOnly() As CountyReadOnlyDataTable
        Get
            Return Me.tableCountyReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FMGrowingSeasonDataset = CType(MyBase.Clone,FMGrowingSeasonDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FMGrowingSeason")) Is Nothing) Then
                MyBase.Tables.Add(New FMGrowingSeasonDataTable(ds.Tables("FMGrowingSeason")))
            End If
            If (Not (ds.Tables("FMGrowingSeasonCounty")) Is Nothing) Then
                MyBase.Tables.Add(New FMGrowingSeasonCountyDataTable(ds.Tables("FMGrowingSeasonCounty")))
            End If
            If (Not (ds.Tables("FMAgencyGrowingSeasonHeader")) Is Nothing) Then
                MyBase.Tables.Add(New FMAgencyGrowingSeasonHeaderDataTable(ds.Tables("FMAgencyGrowingSeasonHeader")))
            End If
            If (Not (ds.Tables("FMAgencyGrowingSeasonDetail")) Is Nothing) Then
                MyBase.Tables.Add(New FMAgencyGrowingSeasonDetailDataTable(ds.Tables("FMAgencyGrowingSeasonDetail")))
            End If
            If (Not (ds.Tables("CountyReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New CountyReadOnlyDataTable(ds.Tables("CountyReadOnly")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFMGrowingSeason = CType(MyBase.Tables("FMGrowingSeason"),FMGrowingSeasonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMGrowingSeason) Is Nothing) Then
                Me.tableFMGrowingSeason.InitVars
            End If
        End If
        Me.tableFMGrowingSeasonCounty = CType(MyBase.Tables("FMGrowingSeasonCounty"),FMGrowingSeasonCountyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMGrowingSeasonCounty) Is Nothing) Then
                Me.tableFMGrowingSeasonCounty.InitVars
            End If
        End If
        Me.tableFMAgencyGrowingSeasonHeader = CType(MyBase.Tables("FMAgencyGrowingSeasonHeader"),FMAgencyGrowingSeasonHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMAgencyGrowingSeasonHeader) Is Nothing) Then
                Me.tableFMAgencyGrowingSeasonHeader.InitVars
            End If
        End If
        Me.tableFMAgencyGrowingSeasonDetail = CType(MyBase.Tables("FMAgencyGrowingSeasonDetail"),FMAgencyGrowingSeasonDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFMAgencyGrowingSeasonDetail) Is Nothing) Then
                Me.tableFMAgencyGrowingSeasonDetail.InitVars
            End If
        End If
        Me.tableCountyReadOnly = CType(MyBase.Tables("CountyReadOnly"),CountyReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountyReadOnly) Is Nothing) Then
                Me.tableCountyReadOnly.InitVars
            End If
        End If
        Me.relationFK_FMGrowingSeasonCounty_FMGrowingSeason = Me.Relations("FK_FMGrowingSeasonCounty_FMGrowingSeason")
        Me.relationFK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader = Me.Relations("FK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader")
        Me.relationFK_FMGrowingSeason_FMAgencyGrowingSeason = Me.Relations("FK_FMGrowingSeason_FMAgencyGrowingSeason")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "FMGrowingSeasonDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FMGrowingSeasonDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFMGrowingSeason = New FMGrowingSeasonDataTable()
        MyBase.Tables.Add(Me.tableFMGrowingSeason)
        Me.tableFMGrowingSeasonCounty = New FMGrowingSeasonCountyDataTable()
        MyBase.Tables.Add(Me.tableFMGrowingSeasonCounty)
        Me.tableFMAgencyGrowingSeasonHeader = New FMAgencyGrowingSeasonHeaderDataTable()
        MyBase.Tables.Add(Me.tableFMAgencyGrowingSeasonHeader)
        Me.tableFMAgencyGrowingSeasonDetail = New FMAgencyGrowingSeasonDetailDataTable()
        MyBase.Tables.Add(Me.tableFMAgencyGrowingSeasonDetail)
        Me.tableCountyReadOnly = New CountyReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableCountyReadOnly)
        Me.relationFK_FMGrowingSeasonCounty_FMGrowingSeason = New Global.System.Data.DataRelation("FK_FMGrowingSeasonCounty_FMGrowingSeason", New Global.System.Data.DataColumn() {Me.tableFMGrowingSeason.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFMGrowingSeasonCounty.FMGS_IDColumn}, false)
        Me.relationFK_FMGrowingSeasonCounty_FMGrowingSeason.Nested = true
        Me.Relations.Add(Me.relationFK_FMGrowingSeasonCounty_FMGrowingSeason)
        Me.relationFK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader = New Global.System.Data.DataRelation("FK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader", New Global.System.Data.DataColumn() {Me.tableFMAgencyGrowingSeasonHeader.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFMAgencyGrowingSeasonDetail.FMAGSH_IDColumn}, false)
        Me.relationFK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader.Nested = true
        Me.Relations.Add(Me.relationFK_FMAgencyGrowingSeasonDetail_FMAgencyGrowingSeasonHeader)
        Me.relationFK_FMGrowingSeason_FMAgencyGrowingSeason = New Global.System.Data.DataRelation("FK_FMGrowingSeason_FMAgencyGrowingSeason", New Global.System.Data.DataColumn() {Me.tableFMGrowingSeason.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFMAgencyGrowingSeasonHeader.FMGS_IDColumn}, false)
        Me.relationFK_FMGrowingSeason_FMAgencyGrowingSeason.Nested = true
        Me.Relations.Add(Me.relationFK_FMGrowingSeason_FMAgencyGrowingSeason)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFMGrowingSeason() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFMGrowingSeasonCounty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFMAgencyGrowingSeasonHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFMAgencyGrowingSeasonDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCountyReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As FMGrowingSeasonDataset = New FMGrowingSeasonDataset()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FMGrowingSeasonRowChangeEventHandler(ByVal sender As Object, ByVal e As FMGrowingSeasonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FMGrowingSeasonCountyRowChangeEventHandler(ByVal sender As Object, ByVal e As FMGrowingSeasonCountyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FMAgencyGrowingSeasonHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As FMAgencyGrowingSeasonHeaderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FMAgencyGrowingSeasonDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As FMAgencyGrowingSeasonDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub CountyReadOnlyRowChangeEventHandler(ByVal sender As Object, ByVal e As CountyReadOnlyRowChangeEvent)
End Class
