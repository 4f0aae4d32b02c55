Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FoodDataSetFormNutrientTotals"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class FoodDataSetFormNutrientTotals
    Inherits Global.System.Data.DataSet
    
    Private tableNutrientAmounts As NutrientAmountsDataTable
    
    Private tableNutrientTotals As NutrientTotalsDataTable
    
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
            If (Not (ds.Tables("NutrientAmounts")) Is Nothing) Then
                MyBase.Tables.Add(New NutrientAmountsDataTable(ds.Tables("NutrientAmounts")))
            End If
            If (Not (ds.Tables("NutrientTotals")) Is Nothing) Then
                MyBase.Tables.Add(New NutrientTotalsDataTable(ds.Tables("NutrientTotals")))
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
    Public ReadOnly Property NutrientAmounts() As NutrientAmountsDataTable
        Get
            Return Me.tableNutrientAmounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NutrientTotals() As NutrientTotalsDataTable
        Get
            Return Me.tableNutrientTotals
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
        Dim cln As FoodDataSetFormNutrientTotals = CType(MyBase.Clone,FoodDataSetFormNutrientTotals)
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
            If (Not (ds.Tables("NutrientAmounts")) Is Nothing) Then
                MyBase.Tables.Add(New NutrientAmountsDataTable(ds.Tables("NutrientAmounts")))
            End If
            If (Not (ds.Tables("NutrientTotals")) Is Nothing) Then
                MyBase.Tables.Add(New NutrientTotalsDataTable(ds.Tables("NutrientTotals")))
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
        Me.tableNutrientAmounts = CType(MyBase.Tables("NutrientAmounts"),NutrientAmountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutrientAmounts) Is Nothing) Then
                Me.tableNutrientAmounts.InitVars
            End If
        End If
        Me.tableNutrientTotals = CType(MyBase.Tables("NutrientTotals"),NutrientTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutrientTotals) Is Nothing) Then
                Me.tableNutrientTotals.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FoodDataSetFormNutrientTotals"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FoodDataSetFormNutrientTotals.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableNutrientAmounts = New NutrientAmountsDataTable()
        MyBase.Tables.Add(Me.tableNutrientAmounts)
        Me.tableNutrientTotals = New NutrientTotalsDataTable()
        MyBase.Tables.Add(Me.tableNutrientTotals)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNutrientAmounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNutrientTotals() As Boolean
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
        Dim ds As FoodDataSetFormNutrientTotals = New FoodDataSetFormNutrientTotals()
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
    
    Public Delegate Sub NutrientAmountsRowChangeEventHandler(ByVal sender As Object, ByVal e As NutrientAmountsRowChangeEvent)
    
    Public Delegate Sub NutrientTotalsRowChangeEventHandler(ByVal sender As Object, ByVal e As NutrientTotalsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class NutrientAmountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of NutrientAmountsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEnergy As Global.System.Data.DataColumn
        
        Private columnProtein As Global.System.Data.DataColumn
        
        Private columnFat As Global.System.Data.DataColumn
        
        Private columnCarbohydrate As Global.System.Data.DataColumn
        
        Private columnFibre As Global.System.Data.DataColumn
        
        Private columnSugars As Global.System.Data.DataColumn
        
        Private columnCalcium As Global.System.Data.DataColumn
        
        Private columnIron As Global.System.Data.DataColumn
        
        Private columnMagnesium As Global.System.Data.DataColumn
        
        Private columnPhosphorus As Global.System.Data.DataColumn
        
        Private columnPotassium As Global.System.Data.DataColumn
        
        Private columnSodium As Global.System.Data.DataColumn
        
        Private columnZinc As Global.System.Data.DataColumn
        
        Private columnVitamin_C As Global.System.Data.DataColumn
        
        Private columnThiamin As Global.System.Data.DataColumn
        
        Private columnRiboflavin As Global.System.Data.DataColumn
        
        Private columnNiacin As Global.System.Data.DataColumn
        
        Private columnPantothenic_acid As Global.System.Data.DataColumn
        
        Private columnVitamin_B6 As Global.System.Data.DataColumn
        
        Private columnFolic_acid As Global.System.Data.DataColumn
        
        Private columnVitamin_B12 As Global.System.Data.DataColumn
        
        Private columnVitamin_A As Global.System.Data.DataColumn
        
        Private columnVitamin_E As Global.System.Data.DataColumn
        
        Private columnVitamin_D As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NutrientAmounts"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnergyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarbohydrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarbohydrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFibre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SugarsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalciumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MagnesiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagnesium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhosphorusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhosphorus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotassiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotassium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SodiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSodium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThiaminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThiamin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiboflavinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiboflavin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NiacinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiacin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pantothenic_acidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPantothenic_acid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_B6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Folic_acidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolic_acid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_B12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_B12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_D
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As NutrientAmountsRow
            Get
                Return CType(Me.Rows(index),NutrientAmountsRow)
            End Get
        End Property
        
        Public Event NutrientAmountsRowChanging As NutrientAmountsRowChangeEventHandler
        
        Public Event NutrientAmountsRowChanged As NutrientAmountsRowChangeEventHandler
        
        Public Event NutrientAmountsRowDeleting As NutrientAmountsRowChangeEventHandler
        
        Public Event NutrientAmountsRowDeleted As NutrientAmountsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNutrientAmountsRow(ByVal row As NutrientAmountsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNutrientAmountsRow(ByVal Energy As Single, ByVal Protein As Single, ByVal Fat As Single, ByVal Carbohydrate As Single, ByVal Fibre As Single, ByVal Sugars As Single, ByVal Calcium As Single, ByVal Iron As Single, ByVal Magnesium As Single, ByVal Phosphorus As Single, ByVal Potassium As Single, ByVal Sodium As Single, ByVal Zinc As Single, ByVal Vitamin_C As Single, ByVal Thiamin As Single, ByVal Riboflavin As Single, ByVal Niacin As Single, ByVal Pantothenic_acid As Single, ByVal Vitamin_B6 As Single, ByVal Folic_acid As Single, ByVal Vitamin_B12 As Single, ByVal Vitamin_A As Single, ByVal Vitamin_E As Single, ByVal Vitamin_D As Single) As NutrientAmountsRow
            Dim rowNutrientAmountsRow As NutrientAmountsRow = CType(Me.NewRow,NutrientAmountsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Energy, Protein, Fat, Carbohydrate, Fibre, Sugars, Calcium, Iron, Magnesium, Phosphorus, Potassium, Sodium, Zinc, Vitamin_C, Thiamin, Riboflavin, Niacin, Pantothenic_acid, Vitamin_B6, Folic_acid, Vitamin_B12, Vitamin_A, Vitamin_E, Vitamin_D}
            rowNutrientAmountsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNutrientAmountsRow)
            Return rowNutrientAmountsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As NutrientAmountsRow
            Return CType(Me.Rows.Find(New Object() {ID}),NutrientAmountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NutrientAmountsDataTable = CType(MyBase.Clone,NutrientAmountsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NutrientAmountsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEnergy = MyBase.Columns("Energy")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnFat = MyBase.Columns("Fat")
            Me.columnCarbohydrate = MyBase.Columns("Carbohydrate")
            Me.columnFibre = MyBase.Columns("Fibre")
            Me.columnSugars = MyBase.Columns("Sugars")
            Me.columnCalcium = MyBase.Columns("Calcium")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnMagnesium = MyBase.Columns("Magnesium")
            Me.columnPhosphorus = MyBase.Columns("Phosphorus")
            Me.columnPotassium = MyBase.Columns("Potassium")
            Me.columnSodium = MyBase.Columns("Sodium")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitamin_C = MyBase.Columns("Vitamin_C")
            Me.columnThiamin = MyBase.Columns("Thiamin")
            Me.columnRiboflavin = MyBase.Columns("Riboflavin")
            Me.columnNiacin = MyBase.Columns("Niacin")
            Me.columnPantothenic_acid = MyBase.Columns("Pantothenic_acid")
            Me.columnVitamin_B6 = MyBase.Columns("Vitamin_B6")
            Me.columnFolic_acid = MyBase.Columns("Folic_acid")
            Me.columnVitamin_B12 = MyBase.Columns("Vitamin_B12")
            Me.columnVitamin_A = MyBase.Columns("Vitamin_A")
            Me.columnVitamin_E = MyBase.Columns("Vitamin_E")
            Me.columnVitamin_D = MyBase.Columns("Vitamin_D")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEnergy = New Global.System.Data.DataColumn("Energy", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergy)
            Me.columnProtein = New Global.System.Data.DataColumn("Protein", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtein)
            Me.columnFat = New Global.System.Data.DataColumn("Fat", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFat)
            Me.columnCarbohydrate = New Global.System.Data.DataColumn("Carbohydrate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarbohydrate)
            Me.columnFibre = New Global.System.Data.DataColumn("Fibre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFibre)
            Me.columnSugars = New Global.System.Data.DataColumn("Sugars", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugars)
            Me.columnCalcium = New Global.System.Data.DataColumn("Calcium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcium)
            Me.columnIron = New Global.System.Data.DataColumn("Iron", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIron)
            Me.columnMagnesium = New Global.System.Data.DataColumn("Magnesium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesium)
            Me.columnPhosphorus = New Global.System.Data.DataColumn("Phosphorus", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhosphorus)
            Me.columnPotassium = New Global.System.Data.DataColumn("Potassium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassium)
            Me.columnSodium = New Global.System.Data.DataColumn("Sodium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSodium)
            Me.columnZinc = New Global.System.Data.DataColumn("Zinc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZinc)
            Me.columnVitamin_C = New Global.System.Data.DataColumn("Vitamin_C", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_C)
            Me.columnThiamin = New Global.System.Data.DataColumn("Thiamin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThiamin)
            Me.columnRiboflavin = New Global.System.Data.DataColumn("Riboflavin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiboflavin)
            Me.columnNiacin = New Global.System.Data.DataColumn("Niacin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiacin)
            Me.columnPantothenic_acid = New Global.System.Data.DataColumn("Pantothenic_acid", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPantothenic_acid)
            Me.columnVitamin_B6 = New Global.System.Data.DataColumn("Vitamin_B6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_B6)
            Me.columnFolic_acid = New Global.System.Data.DataColumn("Folic_acid", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolic_acid)
            Me.columnVitamin_B12 = New Global.System.Data.DataColumn("Vitamin_B12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_B12)
            Me.columnVitamin_A = New Global.System.Data.DataColumn("Vitamin_A", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_A)
            Me.columnVitamin_E = New Global.System.Data.DataColumn("Vitamin_E", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_E)
            Me.columnVitamin_D = New Global.System.Data.DataColumn("Vitamin_D", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_D)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNutrientAmountsRow() As NutrientAmountsRow
            Return CType(Me.NewRow,NutrientAmountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NutrientAmountsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NutrientAmountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NutrientAmountsRowChangedEvent) Is Nothing) Then
                RaiseEvent NutrientAmountsRowChanged(Me, New NutrientAmountsRowChangeEvent(CType(e.Row,NutrientAmountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NutrientAmountsRowChangingEvent) Is Nothing) Then
                RaiseEvent NutrientAmountsRowChanging(Me, New NutrientAmountsRowChangeEvent(CType(e.Row,NutrientAmountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NutrientAmountsRowDeletedEvent) Is Nothing) Then
                RaiseEvent NutrientAmountsRowDeleted(Me, New NutrientAmountsRowChangeEvent(CType(e.Row,NutrientAmountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NutrientAmountsRowDeletingEvent) Is Nothing) Then
                RaiseEvent NutrientAmountsRowDeleting(Me, New NutrientAmountsRowChangeEvent(CType(e.Row,NutrientAmountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNutrientAmountsRow(ByVal row As NutrientAmountsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FoodDataSetFormNutrientTotals = New FoodDataSetFormNutrientTotals()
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
            attribute2.FixedValue = "NutrientAmountsDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class NutrientTotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of NutrientTotalsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEnergy As Global.System.Data.DataColumn
        
        Private columnProtein As Global.System.Data.DataColumn
        
        Private columnFat As Global.System.Data.DataColumn
        
        Private columnCarbohydrate As Global.System.Data.DataColumn
        
        Private columnFibre As Global.System.Data.DataColumn
        
        Private columnSugars As Global.System.Data.DataColumn
        
        Private columnCalcium As Global.System.Data.DataColumn
        
        Private columnIron As Global.System.Data.DataColumn
        
        Private columnMagnesium As Global.System.Data.DataColumn
        
        Private columnPhosphorus As Global.System.Data.DataColumn
        
        Private columnPotassium As Global.System.Data.DataColumn
        
        Private columnSodium As Global.System.Data.DataColumn
        
        Private columnZinc As Global.System.Data.DataColumn
        
        Private columnVitamin_C As Global.System.Data.DataColumn
        
        Private columnThiamin As Global.System.Data.DataColumn
        
        Private columnRiboflavin As Global.System.Data.DataColumn
        
        Private columnNiacin As Global.System.Data.DataColumn
        
        Private columnPantothenic_acid As Global.System.Data.DataColumn
        
        Private columnVitamin_B6 As Global.System.Data.DataColumn
        
        Private columnFolic_acid As Global.System.Data.DataColumn
        
        Private columnVitamin_B12 As Global.System.Data.DataColumn
        
        Private columnVitamin_A As Global.System.Data.DataColumn
        
        Private columnVitamin_E As Global.System.Data.DataColumn
        
        Private columnVitamin_D As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NutrientTotals"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnergyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarbohydrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarbohydrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFibre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SugarsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalciumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MagnesiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagnesium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhosphorusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhosphorus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PotassiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotassium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SodiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSodium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThiaminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThiamin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiboflavinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiboflavin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NiacinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiacin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pantothenic_acidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPantothenic_acid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_B6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_B6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Folic_acidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolic_acid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_B12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_B12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vitamin_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitamin_D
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As NutrientTotalsRow
            Get
                Return CType(Me.Rows(index),NutrientTotalsRow)
            End Get
        End Property
        
        Public Event NutrientTotalsRowChanging As NutrientTotalsRowChangeEventHandler
        
        Public Event NutrientTotalsRowChanged As NutrientTotalsRowChangeEventHandler
        
        Public Event NutrientTotalsRowDeleting As NutrientTotalsRowChangeEventHandler
        
        Public Event NutrientTotalsRowDeleted As NutrientTotalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNutrientTotalsRow(ByVal row As NutrientTotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNutrientTotalsRow(ByVal Energy As Single, ByVal Protein As Single, ByVal Fat As Single, ByVal Carbohydrate As Single, ByVal Fibre As Single, ByVal Sugars As Single, ByVal Calcium As Single, ByVal Iron As Single, ByVal Magnesium As Single, ByVal Phosphorus As Single, ByVal Potassium As Single, ByVal Sodium As Single, ByVal Zinc As Single, ByVal Vitamin_C As Single, ByVal Thiamin As Single, ByVal Riboflavin As Single, ByVal Niacin As Single, ByVal Pantothenic_acid As Single, ByVal Vitamin_B6 As Single, ByVal Folic_acid As Single, ByVal Vitamin_B12 As Single, ByVal Vitamin_A As Single, ByVal Vitamin_E As Single, ByVal Vitamin_D As Single) As NutrientTotalsRow
            Dim rowNutrientTotalsRow As NutrientTotalsRow = CType(Me.NewRow,NutrientTotalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Energy, Protein, Fat, Carbohydrate, Fibre, Sugars, Calcium, Iron, Magnesium, Phosphorus, Potassium, Sodium, Zinc, Vitamin_C, Thiamin, Riboflavin, Niacin, Pantothenic_acid, Vitamin_B6, Folic_acid, Vitamin_B12, Vitamin_A, Vitamin_E, Vitamin_D}
            rowNutrientTotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNutrientTotalsRow)
            Return rowNutrientTotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As NutrientTotalsRow
            Return CType(Me.Rows.Find(New Object() {ID}),NutrientTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NutrientTotalsDataTable = CType(MyBase.Clone,NutrientTotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NutrientTotalsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEnergy = MyBase.Columns("Energy")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnFat = MyBase.Columns("Fat")
            Me.columnCarbohydrate = MyBase.Columns("Carbohydrate")
            Me.columnFibre = MyBase.Columns("Fibre")
            Me.columnSugars = MyBase.Columns("Sugars")
            Me.columnCalcium = MyBase.Columns("Calcium")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnMagnesium = MyBase.Columns("Magnesium")
            Me.columnPhosphorus = MyBase.Columns("Phosphorus")
            Me.columnPotassium = MyBase.Columns("Potassium")
            Me.columnSodium = MyBase.Columns("Sodium")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitamin_C = MyBase.Columns("Vitamin_C")
            Me.columnThiamin = MyBase.Columns("Thiamin")
            Me.columnRiboflavin = MyBase.Columns("Riboflavin")
            Me.columnNiacin = MyBase.Columns("Niacin")
            Me.columnPantothenic_acid = MyBase.Columns("Pantothenic_acid")
            Me.columnVitamin_B6 = MyBase.Columns("Vitamin_B6")
            Me.columnFolic_acid = MyBase.Columns("Folic_acid")
            Me.columnVitamin_B12 = MyBase.Columns("Vitamin_B12")
            Me.columnVitamin_A = MyBase.Columns("Vitamin_A")
            Me.columnVitamin_E = MyBase.Columns("Vitamin_E")
            Me.columnVitamin_D = MyBase.Columns("Vitamin_D")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEnergy = New Global.System.Data.DataColumn("Energy", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergy)
            Me.columnProtein = New Global.System.Data.DataColumn("Protein", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtein)
            Me.columnFat = New Global.System.Data.DataColumn("Fat", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFat)
            Me.columnCarbohydrate = New Global.System.Data.DataColumn("Carbohydrate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarbohydrate)
            Me.columnFibre = New Global.System.Data.DataColumn("Fibre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFibre)
            Me.columnSugars = New Global.System.Data.DataColumn("Sugars", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugars)
            Me.columnCalcium = New Global.System.Data.DataColumn("Calcium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcium)
            Me.columnIron = New Global.System.Data.DataColumn("Iron", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIron)
            Me.columnMagnesium = New Global.System.Data.DataColumn("Magnesium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagnesium)
            Me.columnPhosphorus = New Global.System.Data.DataColumn("Phosphorus", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhosphorus)
            Me.columnPotassium = New Global.System.Data.DataColumn("Potassium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotassium)
            Me.columnSodium = New Global.System.Data.DataColumn("Sodium", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSodium)
            Me.columnZinc = New Global.System.Data.DataColumn("Zinc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZinc)
            Me.columnVitamin_C = New Global.System.Data.DataColumn("Vitamin_C", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_C)
            Me.columnThiamin = New Global.System.Data.DataColumn("Thiamin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThiamin)
            Me.columnRiboflavin = New Global.System.Data.DataColumn("Riboflavin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiboflavin)
            Me.columnNiacin = New Global.System.Data.DataColumn("Niacin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiacin)
            Me.columnPantothenic_acid = New Global.System.Data.DataColumn("Pantothenic_acid", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPantothenic_acid)
            Me.columnVitamin_B6 = New Global.System.Data.DataColumn("Vitamin_B6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_B6)
            Me.columnFolic_acid = New Global.System.Data.DataColumn("Folic_acid", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolic_acid)
            Me.columnVitamin_B12 = New Global.System.Data.DataColumn("Vitamin_B12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_B12)
            Me.columnVitamin_A = New Global.System.Data.DataColumn("Vitamin_A", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_A)
            Me.columnVitamin_E = New Global.System.Data.DataColumn("Vitamin_E", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_E)
            Me.columnVitamin_D = New Global.System.Data.DataColumn("Vitamin_D", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitamin_D)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNutrientTotalsRow() As NutrientTotalsRow
            Return CType(Me.NewRow,NutrientTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NutrientTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NutrientTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NutrientTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent NutrientTotalsRowChanged(Me, New NutrientTotalsRowChangeEvent(CType(e.Row,NutrientTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NutrientTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent NutrientTotalsRowChanging(Me, New NutrientTotalsRowChangeEvent(CType(e.Row,NutrientTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NutrientTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent NutrientTotalsRowDeleted(Me, New NutrientTotalsRowChangeEvent(CType(e.Row,NutrientTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NutrientTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent NutrientTotalsRowDeleting(Me, New NutrientTotalsRowChangeEvent(CType(e.Row,NutrientTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNutrientTotalsRow(ByVal row As NutrientTotalsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FoodDataSetFormNutrientTotals = New FoodDataSetFormNutrientTotals()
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
            attribute2.FixedValue = "NutrientTotalsDataTable"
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
    Public Class NutrientAmountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableNutrientAmounts As NutrientAmountsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNutrientAmounts = CType(Me.Table,NutrientAmountsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableNutrientAmounts.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNutrientAmounts.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.EnergyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energy' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.EnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protein() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.ProteinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protein' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.ProteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fat() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.FatColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fat' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.FatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carbohydrate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.CarbohydrateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carbohydrate' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.CarbohydrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fibre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.FibreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fibre' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.FibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugars() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.SugarsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sugars' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.SugarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calcium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.CalciumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calcium' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.CalciumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iron() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.IronColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iron' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.IronColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magnesium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.MagnesiumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Magnesium' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.MagnesiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phosphorus() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.PhosphorusColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phosphorus' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.PhosphorusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potassium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.PotassiumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Potassium' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.PotassiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sodium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.SodiumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sodium' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.SodiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zinc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.ZincColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zinc' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.ZincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_C() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Vitamin_CColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_C' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Vitamin_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thiamin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.ThiaminColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thiamin' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.ThiaminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riboflavin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.RiboflavinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riboflavin' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.RiboflavinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Niacin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.NiacinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niacin' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.NiacinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pantothenic_acid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Pantothenic_acidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pantothenic_acid' in table 'NutrientAmounts' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Pantothenic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Vitamin_B6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_B6' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Vitamin_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folic_acid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Folic_acidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Folic_acid' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Folic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Vitamin_B12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_B12' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Vitamin_B12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Vitamin_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_A' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Vitamin_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_E() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Vitamin_EColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_E' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Vitamin_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_D() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientAmounts.Vitamin_DColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_D' in table 'NutrientAmounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientAmounts.Vitamin_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergyNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.EnergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergyNull()
            Me(Me.tableNutrientAmounts.EnergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProteinNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.ProteinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProteinNull()
            Me(Me.tableNutrientAmounts.ProteinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.FatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatNull()
            Me(Me.tableNutrientAmounts.FatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCarbohydrateNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.CarbohydrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCarbohydrateNull()
            Me(Me.tableNutrientAmounts.CarbohydrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFibreNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.FibreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFibreNull()
            Me(Me.tableNutrientAmounts.FibreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarsNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.SugarsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarsNull()
            Me(Me.tableNutrientAmounts.SugarsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalciumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.CalciumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalciumNull()
            Me(Me.tableNutrientAmounts.CalciumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIronNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.IronColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIronNull()
            Me(Me.tableNutrientAmounts.IronColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagnesiumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.MagnesiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagnesiumNull()
            Me(Me.tableNutrientAmounts.MagnesiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhosphorusNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.PhosphorusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhosphorusNull()
            Me(Me.tableNutrientAmounts.PhosphorusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotassiumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.PotassiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotassiumNull()
            Me(Me.tableNutrientAmounts.PotassiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSodiumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.SodiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSodiumNull()
            Me(Me.tableNutrientAmounts.SodiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZincNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.ZincColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZincNull()
            Me(Me.tableNutrientAmounts.ZincColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_CNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Vitamin_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_CNull()
            Me(Me.tableNutrientAmounts.Vitamin_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThiaminNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.ThiaminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThiaminNull()
            Me(Me.tableNutrientAmounts.ThiaminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiboflavinNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.RiboflavinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiboflavinNull()
            Me(Me.tableNutrientAmounts.RiboflavinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNiacinNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.NiacinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNiacinNull()
            Me(Me.tableNutrientAmounts.NiacinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPantothenic_acidNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Pantothenic_acidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPantothenic_acidNull()
            Me(Me.tableNutrientAmounts.Pantothenic_acidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_B6Null() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Vitamin_B6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_B6Null()
            Me(Me.tableNutrientAmounts.Vitamin_B6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolic_acidNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Folic_acidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolic_acidNull()
            Me(Me.tableNutrientAmounts.Folic_acidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_B12Null() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Vitamin_B12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_B12Null()
            Me(Me.tableNutrientAmounts.Vitamin_B12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_ANull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Vitamin_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_ANull()
            Me(Me.tableNutrientAmounts.Vitamin_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_ENull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Vitamin_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_ENull()
            Me(Me.tableNutrientAmounts.Vitamin_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_DNull() As Boolean
            Return Me.IsNull(Me.tableNutrientAmounts.Vitamin_DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_DNull()
            Me(Me.tableNutrientAmounts.Vitamin_DColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NutrientTotalsRow
        Inherits Global.System.Data.DataRow
        
        Private tableNutrientTotals As NutrientTotalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNutrientTotals = CType(Me.Table,NutrientTotalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableNutrientTotals.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNutrientTotals.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.EnergyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energy' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.EnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protein() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.ProteinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protein' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.ProteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fat() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.FatColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fat' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.FatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carbohydrate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.CarbohydrateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carbohydrate' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.CarbohydrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fibre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.FibreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fibre' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.FibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugars() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.SugarsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sugars' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.SugarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calcium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.CalciumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calcium' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.CalciumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iron() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.IronColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iron' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.IronColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magnesium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.MagnesiumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Magnesium' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.MagnesiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phosphorus() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.PhosphorusColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phosphorus' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.PhosphorusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potassium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.PotassiumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Potassium' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.PotassiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sodium() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.SodiumColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sodium' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.SodiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zinc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.ZincColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zinc' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.ZincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_C() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Vitamin_CColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_C' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Vitamin_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thiamin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.ThiaminColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thiamin' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.ThiaminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riboflavin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.RiboflavinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Riboflavin' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.RiboflavinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Niacin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.NiacinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niacin' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.NiacinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pantothenic_acid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Pantothenic_acidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pantothenic_acid' in table 'NutrientTotals' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Pantothenic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Vitamin_B6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_B6' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Vitamin_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folic_acid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Folic_acidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Folic_acid' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Folic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Vitamin_B12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_B12' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Vitamin_B12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Vitamin_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_A' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Vitamin_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_E() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Vitamin_EColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_E' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Vitamin_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_D() As Single
            Get
                Try 
                    Return CType(Me(Me.tableNutrientTotals.Vitamin_DColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vitamin_D' in table 'NutrientTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutrientTotals.Vitamin_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnergyNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.EnergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnergyNull()
            Me(Me.tableNutrientTotals.EnergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProteinNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.ProteinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProteinNull()
            Me(Me.tableNutrientTotals.ProteinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.FatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatNull()
            Me(Me.tableNutrientTotals.FatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCarbohydrateNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.CarbohydrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCarbohydrateNull()
            Me(Me.tableNutrientTotals.CarbohydrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFibreNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.FibreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFibreNull()
            Me(Me.tableNutrientTotals.FibreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarsNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.SugarsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarsNull()
            Me(Me.tableNutrientTotals.SugarsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalciumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.CalciumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalciumNull()
            Me(Me.tableNutrientTotals.CalciumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIronNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.IronColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIronNull()
            Me(Me.tableNutrientTotals.IronColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMagnesiumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.MagnesiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMagnesiumNull()
            Me(Me.tableNutrientTotals.MagnesiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhosphorusNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.PhosphorusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhosphorusNull()
            Me(Me.tableNutrientTotals.PhosphorusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotassiumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.PotassiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotassiumNull()
            Me(Me.tableNutrientTotals.PotassiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSodiumNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.SodiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSodiumNull()
            Me(Me.tableNutrientTotals.SodiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZincNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.ZincColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZincNull()
            Me(Me.tableNutrientTotals.ZincColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_CNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Vitamin_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_CNull()
            Me(Me.tableNutrientTotals.Vitamin_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThiaminNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.ThiaminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThiaminNull()
            Me(Me.tableNutrientTotals.ThiaminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiboflavinNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.RiboflavinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiboflavinNull()
            Me(Me.tableNutrientTotals.RiboflavinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNiacinNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.NiacinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNiacinNull()
            Me(Me.tableNutrientTotals.NiacinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPantothenic_acidNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Pantothenic_acidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPantothenic_acidNull()
            Me(Me.tableNutrientTotals.Pantothenic_acidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_B6Null() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Vitamin_B6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_B6Null()
            Me(Me.tableNutrientTotals.Vitamin_B6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolic_acidNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Folic_acidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolic_acidNull()
            Me(Me.tableNutrientTotals.Folic_acidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_B12Null() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Vitamin_B12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_B12Null()
            Me(Me.tableNutrientTotals.Vitamin_B12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_ANull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Vitamin_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_ANull()
            Me(Me.tableNutrientTotals.Vitamin_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_ENull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Vitamin_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_ENull()
            Me(Me.tableNutrientTotals.Vitamin_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitamin_DNull() As Boolean
            Return Me.IsNull(Me.tableNutrientTotals.Vitamin_DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitamin_DNull()
            Me(Me.tableNutrientTotals.Vitamin_DColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NutrientAmountsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NutrientAmountsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NutrientAmountsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NutrientAmountsRow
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
    Public Class NutrientTotalsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NutrientTotalsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NutrientTotalsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NutrientTotalsRow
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
