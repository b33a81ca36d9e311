Option Strict Off
Option Explicit On

Partial Public Class FMGrowingSeasonDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FMGrowingSeasonDataTable
        Inherits Global.System.Data.TypedTableBase(Of FMGrowingSeasonRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnChecksPerBookNr As Global.System.Data.DataColumn
        
        Private columnPricePerCheckAmt As Global.System.Data.DataColumn
        
        Private columnBooksPerBoxNr As Global.System.Data.DataColumn
        
        Private columnBudgetAmt As Global.System.Data.DataColumn
        
        Private columnRedemptionPercent As Global.System.Data.DataColumn
        
        Private columnDeclinePercent As Global.System.Data.DataColumn
        
        Private columnEstimatedAmt As Global.System.Data.DataColumn
        
        Private columnEstimatedPartCount As Global.System.Data.DataColumn
        
        Private columnProcessIn As Global.System.Data.DataColumn
        
        Private columnPregnantIn As Global.System.Data.DataColumn
        
        Private columnBreastfeedingIn As Global.System.Data.DataColumn
        
        Private columnNotBreastfeedingIn As Global.System.Data.DataColumn
        
        Private columnInfant_6to8In As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnEstimatedDt As Global.System.Data.DataColumn
        
        Private columnProcessDt As Global.System.Data.DataColumn
        
        Private columnSeasonStartDt As Global.System.Data.DataColumn
        
        Private columnSeasonEndDt As Global.System.Data.DataColumn
        
        Private columnInfant_9to11In As Global.System.Data.DataColumn
        
        Private columnChild_12to17In As Global.System.Data.DataColumn
        
        Private columnChild_18to23In As Global.System.Data.DataColumn
        
        Private columnChild_24to35In As Global.System.Data.DataColumn
        
        Private columnChild_36to47In As Global.System.Data.DataColumn
        
        Private columnChild_48to60In As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnChecksPerBookNr = New Global.System.Data.DataColumn("ChecksPerBookNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecksPerBookNr)
            Me.columnPricePerCheckAmt = New Global.System.Data.DataColumn("PricePerCheckAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricePerCheckAmt)
            Me.columnBooksPerBoxNr = New Global.System.Data.DataColumn("BooksPerBoxNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBooksPerBoxNr)
            Me.columnBudgetAmt = New Global.System.Data.DataColumn("BudgetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudgetAmt)
            Me.columnRedemptionPercent = New Global.System.Data.DataColumn("RedemptionPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedemptionPercent)
            Me.columnDeclinePercent = New Global.System.Data.DataColumn("DeclinePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclinePercent)
            Me.columnEstimatedAmt = New Global.System.Data.DataColumn("EstimatedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedAmt)
            Me.columnEstimatedPartCount = New Global.System.Data.DataColumn("EstimatedPartCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedPartCount)
            Me.columnProcessIn = New Global.System.Data.DataColumn("ProcessIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessIn)
            Me.columnPregnantIn = New Global.System.Data.DataColumn("PregnantIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregnantIn)
            Me.columnBreastfeedingIn = New Global.System.Data.DataColumn("BreastfeedingIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreastfeedingIn)
            Me.columnNotBreastfeedingIn = New Global.System.Data.DataColumn("NotBreastfeedingIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotBreastfeedingIn)
            Me.columnInfant_6to8In = New Global.System.Data.DataColumn("Infant_6to8In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfant_6to8In)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnEstimatedDt = New Global.System.Data.DataColumn("EstimatedDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedDt)
            Me.columnProcessDt = New Global.System.Data.DataColumn("ProcessDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDt)
            Me.columnSeasonStartDt = New Global.System.Data.DataColumn("SeasonStartDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeasonStartDt)
            Me.columnSeasonEndDt = New Global.System.Data.DataColumn("SeasonEndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeasonEndDt)
            Me.columnInfant_9to11In = New Global.System.Data.DataColumn("Infant_9to11In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfant_9to11In)
            Me.columnChild_12to17In = New Global.System.Data.DataColumn("Child_12to17In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChild_12to17In)
            Me.columnChild_18to23In = New Global.System.Data.DataColumn("Child_18to23In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChild_18to23In)
            Me.columnChild_24to35In = New Global.System.Data.DataColumn("Child_24to35In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChild_24to35In)
            Me.columnChild_36to47In = New Global.System.Data.DataColumn("Child_36to47In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChild_36to47In)
            Me.columnChild_48to60In = New Global.System.Data.DataColumn("Child_48to60In", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChild_48to60In)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnChecksPerBookNr.AllowDBNull = false
            Me.columnPricePerCheckAmt.AllowDBNull = false
            Me.columnBooksPerBoxNr.AllowDBNull = false
            Me.columnProcessIn.AllowDBNull = false
            Me.columnPregnantIn.AllowDBNull = false
            Me.columnBreastfeedingIn.AllowDBNull = false
            Me.columnNotBreastfeedingIn.AllowDBNull = false
            Me.columnInfant_6to8In.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 1
            Me.columnSeasonStartDt.AllowDBNull = false
            Me.columnSeasonEndDt.AllowDBNull = false
            Me.columnInfant_9to11In.AllowDBNull = false
            Me.columnChild_12to17In.AllowDBNull = false
            Me.columnChild_18to23In.AllowDBNull = false
            Me.columnChild_24to35In.AllowDBNull = false
            Me.columnChild_36to47In.AllowDBNull = false
            Me.columnChild_48to60In.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewFMGrowingSeasonRow() As FMGrowingSeasonRow
            Return CType(Me.NewRow,FMGrowingSeasonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FMGrowingSeasonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FMGrowingSeasonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FMGrowingSeasonRowChanged(Me, New FMGrowingSeasonRowChangeEvent(CType(e.Row,FMGrowingSeasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FMGrowingSeasonRowChanging(Me, New FMGrowingSeasonRowChangeEvent(CType(e.Row,FMGrowingSeasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FMGrowingSeasonRowDeleted(Me, New FMGrowingSeasonRowChangeEvent(CType(e.Row,FMGrowingSeasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FMGrowingSeasonRowDeleting(Me, New FMGrowingSeasonRowChangeEvent(CType(e.Row,FMGrowingSeasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveFMGrowingSeasonRow(ByVal row As FMGrowingSeasonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FMGrowingSeasonDataset = New FMGrowingSeasonDataset()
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
            attribute2.FixedValue = "FMGrowingSeasonDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FMGrowingSeasonCountyDataTable
        Inherits Global.System.Data.TypedTableBase(Of FMGrowingSeasonCountyRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFMGS_ID As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertdt As Global.System.Data.DataColumn
        
        Private columnCountyNr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FMGrowingSeasonCounty"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FMGS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMGS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InsertdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CountyNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountyNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FMGrowingSeasonCountyRow
            Get
                Return CType(Me.Rows(index),FMGrowingSeasonCountyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FMGrowingSeasonCountyRowChanging As FMGrowingSeasonCountyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FMGrowingSeasonCountyRowChanged As FMGrowingSeasonCountyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FMGrowingSeasonCountyRowDeleting As FMGrowingSeasonCountyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FMGrowingSeasonCountyRowDeleted As FMGrowingSeasonCountyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddFMGrowingSeasonCountyRow(ByVal row As FMGrowingSeasonCountyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddFMGrowingSeasonCountyRow(ByVal ID As System.Guid, ByVal parentFMGrowingSeasonRowByFK_FMGrowingSeasonCounty_FMGrowingSeason As FMGrowingSeasonRow, ByVal InsertStfpID As System.Guid, ByVal Insertdt As Date, ByVal CountyNr As Integer) As FMGrowingSeasonCountyRow
            Dim rowFMGrowingSeasonCountyRow As FMGrowingSeasonCountyRow = CType(Me.NewRow,FMGrowingSeasonCountyRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, InsertStfpID, Insertdt, CountyNr}
            If (Not (parentFMGrowingSeasonRowByFK_FMGrowingSeasonCounty_FMGrowingSeason) Is Nothing) Then
                columnValuesArray(1) = parentFMGrowingSeasonRowByFK_FMGrowingSeasonCounty_FMGrowingSeason(0)
            End If
            rowFMGrowingSeasonCountyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFMGrowingSeasonCountyRow)
            Return rowFMGrowingSeasonCountyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As FMGrowingSeasonCountyRow
            Return CType(Me.Rows.Find(New Object() {ID}),FMGrowingSeasonCountyRow)
        End Function
        
    End Class
    
End Class
