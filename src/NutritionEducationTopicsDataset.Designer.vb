Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NutritionEducationTopicsDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class NutritionEducationTopicsDataset
    Inherits Global.System.Data.DataSet
    
    Private tableNutritionEducationTopicReadOnly As NutritionEducationTopicReadOnlyDataTable
    
    Private tableNutritionEducationSubTopicReadOnly As NutritionEducationSubTopicReadOnlyDataTable
    
    Private tableNutritionEducationPamphletReadOnly As NutritionEducationPamphletReadOnlyDataTable
    
    Private tableNutritionEducationCounselingPointReadOnly As NutritionEducationCounselingPointReadOnlyDataTable
    
    Private tablePamphletItemsReadOnly As PamphletItemsReadOnlyDataTable
    
    Private relationFK_NtrEdPamphlet_NtrEdTopic As Global.System.Data.DataRelation
    
    Private relationFK_NtrEdCnslPt_NtrEdSubTopic As Global.System.Data.DataRelation
    
    Private relationFK_NtrEdSubTopic_NtrEdTopic As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("NutritionEducationTopicReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationTopicReadOnlyDataTable(ds.Tables("NutritionEducationTopicReadOnly")))
            End If
            If (Not (ds.Tables("NutritionEducationSubTopicReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationSubTopicReadOnlyDataTable(ds.Tables("NutritionEducationSubTopicReadOnly")))
            End If
            If (Not (ds.Tables("NutritionEducationPamphletReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationPamphletReadOnlyDataTable(ds.Tables("NutritionEducationPamphletReadOnly")))
            End If
            If (Not (ds.Tables("NutritionEducationCounselingPointReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationCounselingPointReadOnlyDataTable(ds.Tables("NutritionEducationCounselingPointReadOnly")))
            End If
            If (Not (ds.Tables("PamphletItemsReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New PamphletItemsReadOnlyDataTable(ds.Tables("PamphletItemsReadOnly")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NutritionEducationTopicReadOnly() As NutritionEducationTopicReadOnlyDataTable
        Get
            Return Me.tableNutritionEducationTopicReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NutritionEducationSubTopicReadOnly() As NutritionEducationSubTopicReadOnlyDataTable
        Get
            Return Me.tableNutritionEducationSubTopicReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NutritionEducationPamphletReadOnly() As NutritionEducationPamphletReadOnlyDataTable
        Get
            Return Me.tableNutritionEducationPamphletReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NutritionEducationCounselingPointReadOnly() As NutritionEducationCounselingPointReadOnlyDataTable
        Get
            Return Me.tableNutritionEducationCounselingPointReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PamphletItemsReadOnly() As PamphletItemsReadOnlyDataTable
        Get
            Return Me.tablePamphletItemsReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As NutritionEducationTopicsDataset = CType(MyBase.Clone,NutritionEducationTopicsDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("NutritionEducationTopicReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationTopicReadOnlyDataTable(ds.Tables("NutritionEducationTopicReadOnly")))
            End If
            If (Not (ds.Tables("NutritionEducationSubTopicReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationSubTopicReadOnlyDataTable(ds.Tables("NutritionEducationSubTopicReadOnly")))
            End If
            If (Not (ds.Tables("NutritionEducationPamphletReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationPamphletReadOnlyDataTable(ds.Tables("NutritionEducationPamphletReadOnly")))
            End If
            If (Not (ds.Tables("NutritionEducationCounselingPointReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionEducationCounselingPointReadOnlyDataTable(ds.Tables("NutritionEducationCounselingPointReadOnly")))
            End If
            If (Not (ds.Tables("PamphletItemsReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New PamphletItemsReadOnlyDataTable(ds.Tables("PamphletItemsReadOnly")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableNutritionEducationTopicReadOnly = CType(MyBase.Tables("NutritionEducationTopicReadOnly"),NutritionEducationTopicReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutritionEducationTopicReadOnly) Is Nothing) Then
                Me.tableNutritionEducationTopicReadOnly.InitVars
            End If
        End If
        Me.tableNutritionEducationSubTopicReadOnly = CType(MyBase.Tables("NutritionEducationSubTopicReadOnly"),NutritionEducationSubTopicReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutritionEducationSubTopicReadOnly) Is Nothing) Then
                Me.tableNutritionEducationSubTopicReadOnly.InitVars
            End If
        End If
        Me.tableNutritionEducationPamphletReadOnly = CType(MyBase.Tables("NutritionEducationPamphletReadOnly"),NutritionEducationPamphletReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutritionEducationPamphletReadOnly) Is Nothing) Then
                Me.tableNutritionEducationPamphletReadOnly.InitVars
            End If
        End If
        Me.tableNutritionEducationCounselingPointReadOnly = CType(MyBase.Tables("NutritionEducationCounselingPointReadOnly"),NutritionEducationCounselingPointReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutritionEducationCounselingPointReadOnly) Is Nothing) Then
                Me.tableNutritionEducationCounselingPointReadOnly.InitVars
            End If
        End If
        Me.tablePamphletItemsReadOnly = CType(MyBase.Tables("PamphletItemsReadOnly"),PamphletItemsReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePamphletItemsReadOnly) Is Nothing) Then
                Me.tablePamphletItemsReadOnly.InitVars
            End If
        End If
        Me.relationFK_NtrEdPamphlet_NtrEdTopic = Me.Relations("FK_NtrEdPamphlet_NtrEdTopic")
        Me.relationFK_NtrEdCnslPt_NtrEdSubTopic = Me.Relations("FK_NtrEdCnslPt_NtrEdSubTopic")
        Me.relationFK_NtrEdSubTopic_NtrEdTopic = Me.Relations("FK_NtrEdSubTopic_NtrEdTopic")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "NutritionEducationTopicsDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NutritionEducationTopicsDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableNutritionEducationTopicReadOnly = New NutritionEducationTopicReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableNutritionEducationTopicReadOnly)
        Me.tableNutritionEducationSubTopicReadOnly = New NutritionEducationSubTopicReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableNutritionEducationSubTopicReadOnly)
        Me.tableNutritionEducationPamphletReadOnly = New NutritionEducationPamphletReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableNutritionEducationPamphletReadOnly)
        Me.tableNutritionEducationCounselingPointReadOnly = New NutritionEducationCounselingPointReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableNutritionEducationCounselingPointReadOnly)
        Me.tablePamphletItemsReadOnly = New PamphletItemsReadOnlyDataTable()
        MyBase.Tables.Add(Me.tablePamphletItemsReadOnly)
        Me.relationFK_NtrEdPamphlet_NtrEdTopic = New Global.System.Data.DataRelation("FK_NtrEdPamphlet_NtrEdTopic", New Global.System.Data.DataColumn() {Me.tableNutritionEducationTopicReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNutritionEducationPamphletReadOnly.NETop_IDColumn}, false)
        Me.relationFK_NtrEdPamphlet_NtrEdTopic.Nested = true
        Me.Relations.Add(Me.relationFK_NtrEdPamphlet_NtrEdTopic)
        Me.relationFK_NtrEdCnslPt_NtrEdSubTopic = New Global.System.Data.DataRelation("FK_NtrEdCnslPt_NtrEdSubTopic", New Global.System.Data.DataColumn() {Me.tableNutritionEducationSubTopicReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNutritionEducationCounselingPointReadOnly.NESubTop_IDColumn}, false)
        Me.relationFK_NtrEdCnslPt_NtrEdSubTopic.Nested = true
        Me.Relations.Add(Me.relationFK_NtrEdCnslPt_NtrEdSubTopic)
        Me.relationFK_NtrEdSubTopic_NtrEdTopic = New Global.System.Data.DataRelation("FK_NtrEdSubTopic_NtrEdTopic", New Global.System.Data.DataColumn() {Me.tableNutritionEducationTopicReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNutritionEducationSubTopicReadOnly.NETop_IDColumn}, false)
        Me.relationFK_NtrEdSubTopic_NtrEdTopic.Nested = true
        Me.Relations.Add(Me.relationFK_NtrEdSubTopic_NtrEdTopic)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNutritionEducationTopicReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNutritionEducationSubTopicReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNutritionEducationPamphletReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNutritionEducationCounselingPointReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePamphletItemsReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As NutritionEducationTopicsDataset = New NutritionEducationTopicsDataset()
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
    
    Public Function GetNutritionEducationTopicsDataset() As Global.System.Data.DataSet
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationCounselingPointReadOnlyTableAdapter().GetNutritionEducationCounselingPoints(Me.NutritionEducationCounselingPointReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationPamphletReadOnlyTableAdapter().GetNutritionEducationPamphlets(Me.NutritionEducationPamphletReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationSubTopicReadOnlyTableAdapter().GetNutritionEducationSubTopics(Me.NutritionEducationSubTopicReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationTopicReadOnlyTableAdapter().GetNutritionEducationTopics(Me.NutritionEducationTopicReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.PamphletItemsReadOnlyTableAdapter().GetAllPamphletItems(Me.PamphletItemsReadOnly)
        Return Me
    End Function
    
    Public Function NutritionEducationTopicsPamphletItemsDataset(ByVal category As String) As Global.System.Data.DataSet
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationCounselingPointReadOnlyTableAdapter().GetNutritionEducationCounselingPoints(Me.NutritionEducationCounselingPointReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationPamphletReadOnlyTableAdapter().GetNutritionEducationPamphlets(Me.NutritionEducationPamphletReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationSubTopicReadOnlyTableAdapter().GetNutritionEducationSubTopics(Me.NutritionEducationSubTopicReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationTopicReadOnlyTableAdapter().GetNutritionEducationTopics(Me.NutritionEducationTopicReadOnly)
        Dim pamphletItemsAdapter As NutritionEducationTopicsDatasetTableAdapters.PamphletItemsReadOnlyTableAdapter = New NutritionEducationTopicsDatasetTableAdapters.PamphletItemsReadOnlyTableAdapter()
        pamphletItemsAdapter.GetAllPamphletItems(Me.PamphletItemsReadOnly)
        pamphletItemsAdapter.GetPamphletItems(Me.PamphletItemsReadOnly, category)
        Return Me
    End Function
    
    Public Sub FillNutritionEducationTopicsDataset()
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationCounselingPointReadOnlyTableAdapter().GetNutritionEducationCounselingPoints(Me.NutritionEducationCounselingPointReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationPamphletReadOnlyTableAdapter().GetNutritionEducationPamphlets(Me.NutritionEducationPamphletReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationSubTopicReadOnlyTableAdapter().GetNutritionEducationSubTopics(Me.NutritionEducationSubTopicReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationTopicReadOnlyTableAdapter().GetNutritionEducationTopics(Me.NutritionEducationTopicReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.PamphletItemsReadOnlyTableAdapter().GetAllPamphletItems(Me.PamphletItemsReadOnly)
    End Sub
    
    Public Sub FillNutritionEducationTopicsPamphletItemsDataset(ByVal category As String)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationCounselingPointReadOnlyTableAdapter().GetNutritionEducationCounselingPoints(Me.NutritionEducationCounselingPointReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationPamphletReadOnlyTableAdapter().GetNutritionEducationPamphlets(Me.NutritionEducationPamphletReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationSubTopicReadOnlyTableAdapter().GetNutritionEducationSubTopics(Me.NutritionEducationSubTopicReadOnly)
        Call New NutritionEducationTopicsDatasetTableAdapters.NutritionEducationTopicReadOnlyTableAdapter().GetNutritionEducationTopics(Me.NutritionEducationTopicReadOnly)
        Dim pamphletItemsAdapter As NutritionEducationTopicsDatasetTableAdapters.PamphletItemsReadOnlyTableAdapter = New NutritionEducationTopicsDatasetTableAdapters.PamphletItemsReadOnlyTableAdapter()
        pamphletItemsAdapter.GetAllPamphletItems(Me.PamphletItemsReadOnly)
        pamphletItemsAdapter.GetPamphletItems(Me.PamphletItemsReadOnly, category)
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NutritionEducationTopicReadOnlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of NutritionEducationTopicReadOnlyRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnInfantIn As Global.System.Data.DataColumn
        
        Private columnChildIn As Global.System.Data.DataColumn
        
        Private columnPregnantIn As Global.System.Data.DataColumn
        
        Private columnBreastfeedingIn As Global.System.Data.DataColumn
        
        Private columnNotBreastfeedingIn As Global.System.Data.DataColumn
        
        Private columnDisplaySeqNr As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NutritionEducationTopicReadOnly"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NutritionEducationTopicReadOnlyRowChanging As NutritionEducationTopicReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NutritionEducationTopicReadOnlyRowChanged As NutritionEducationTopicReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NutritionEducationTopicReadOnlyRowDeleting As NutritionEducationTopicReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NutritionEducationTopicReadOnlyRowDeleted As NutritionEducationTopicReadOnlyRowChangeEventHandler
        
    End Class
End Class
