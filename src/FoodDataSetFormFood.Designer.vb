'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FoodDataSetFormFood"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class FoodDataSetFormFood
    Inherits Global.System.Data.DataSet
    
    Private tableFood As FoodDataTable
    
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
            If (Not (ds.Tables("Food")) Is Nothing) Then
                MyBase.Tables.Add(New FoodDataTable(ds.Tables("Food")))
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
    Public ReadOnly Property Food() As FoodDataTable
        Get
            Return Me.tableFood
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
        Dim cln As FoodDataSetFormFood = CType(MyBase.Clone,FoodDataSetFormFood)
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
            If (Not (ds.Tables("Food")) Is Nothing) Then
                MyBase.Tables.Add(New FoodDataTable(ds.Tables("Food")))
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
        Me.tableFood = CType(MyBase.Tables("Food"),FoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFood) Is Nothing) Then
                Me.tableFood.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FoodDataSetFormFood"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FoodDataSetFormFood.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFood = New FoodDataTable()
        MyBase.Tables.Add(Me.tableFood)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFood() As Boolean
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
        Dim ds As FoodDataSetFormFood = New FoodDataSetFormFood()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub FoodRowChangeEventHandler(ByVal sender As Object, ByVal e As FoodRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoodRow)
        
        Private columnFoodID As Global.System.Data.DataColumn
        
        Private columnFood As Global.System.Data.DataColumn
        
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
        
        Private columnMinValue As Global.System.Data.DataColumn
        
        Private columnMaxValue As Global.System.Data.DataColumn
        
        Private columnUseThis As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Food"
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
        Public ReadOnly Property FoodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFood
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseThisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseThis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoodRow
            Get
                Return CType(Me.Rows(index),FoodRow)
            End Get
        End Property
        
        Public Event FoodRowChanging As FoodRowChangeEventHandler
        
        Public Event FoodRowChanged As FoodRowChangeEventHandler
        
        Public Event FoodRowDeleting As FoodRowChangeEventHandler
        
        Public Event FoodRowDeleted As FoodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFoodRow(ByVal row As FoodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFoodRow( _
                    ByVal Food As String,  _
                    ByVal Energy As Single,  _
                    ByVal Protein As Single,  _
                    ByVal Fat As Single,  _
                    ByVal Carbohydrate As Single,  _
                    ByVal Fibre As Single,  _
                    ByVal Sugars As Single,  _
                    ByVal Calcium As Single,  _
                    ByVal Iron As Single,  _
                    ByVal Magnesium As Single,  _
                    ByVal Phosphorus As Single,  _
                    ByVal Potassium As Single,  _
                    ByVal Sodium As Single,  _
                    ByVal Zinc As Single,  _
                    ByVal Vitamin_C As Single,  _
                    ByVal Thiamin As Single,  _
                    ByVal Riboflavin As Single,  _
                    ByVal Niacin As Single,  _
                    ByVal Pantothenic_acid As Single,  _
                    ByVal Vitamin_B6 As Single,  _
                    ByVal Folic_acid As Single,  _
                    ByVal Vitamin_B12 As Single,  _
                    ByVal Vitamin_A As Single,  _
                    ByVal Vitamin_E As Single,  _
                    ByVal Vitamin_D As Single,  _
                    ByVal MinValue As Single,  _
                    ByVal MaxValue As Single,  _
                    ByVal UseThis As String,  _
                    ByVal Amount As Single) As FoodRow
            Dim rowFoodRow As FoodRow = CType(Me.NewRow,FoodRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Food, Energy, Protein, Fat, Carbohydrate, Fibre, Sugars, Calcium, Iron, Magnesium, Phosphorus, Potassium, Sodium, Zinc, Vitamin_C, Thiamin, Riboflavin, Niacin, Pantothenic_acid, Vitamin_B6, Folic_acid, Vitamin_B12, Vitamin_A, Vitamin_E, Vitamin_D, MinValue, MaxValue, UseThis, Amount}
            rowFoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoodRow)
            Return rowFoodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFoodID(ByVal FoodID As Integer) As FoodRow
            Return CType(Me.Rows.Find(New Object() {FoodID}),FoodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoodDataTable = CType(MyBase.Clone,FoodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoodDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFoodID = MyBase.Columns("FoodID")
            Me.columnFood = MyBase.Columns("Food")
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
            Me.columnMinValue = MyBase.Columns("MinValue")
            Me.columnMaxValue = MyBase.Columns("MaxValue")
            Me.columnUseThis = MyBase.Columns("UseThis")
            Me.columnAmount = MyBase.Columns("Amount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFoodID = New Global.System.Data.DataColumn("FoodID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodID)
            Me.columnFood = New Global.System.Data.DataColumn("Food", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood)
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
            Me.columnMinValue = New Global.System.Data.DataColumn("MinValue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinValue)
            Me.columnMaxValue = New Global.System.Data.DataColumn("MaxValue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxValue)
            Me.columnUseThis = New Global.System.Data.DataColumn("UseThis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseThis)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFoodID}, true))
            Me.columnFoodID.AutoIncrement = true
            Me.columnFoodID.AutoIncrementSeed = -1
            Me.columnFoodID.AutoIncrementStep = -1
            Me.columnFoodID.AllowDBNull = false
            Me.columnFoodID.ReadOnly = true
            Me.columnFoodID.Unique = true
            Me.columnFood.AllowDBNull = false
            Me.columnFood.DefaultValue = CType("Name & quantity",String)
            Me.columnFood.MaxLength = 50
            Me.columnEnergy.AllowDBNull = false
            Me.columnEnergy.DefaultValue = CType(0,Single)
            Me.columnProtein.AllowDBNull = false
            Me.columnProtein.DefaultValue = CType(0,Single)
            Me.columnFat.AllowDBNull = false
            Me.columnFat.DefaultValue = CType(0,Single)
            Me.columnCarbohydrate.AllowDBNull = false
            Me.columnCarbohydrate.DefaultValue = CType(0,Single)
            Me.columnFibre.AllowDBNull = false
            Me.columnFibre.DefaultValue = CType(0,Single)
            Me.columnSugars.AllowDBNull = false
            Me.columnSugars.DefaultValue = CType(0,Single)
            Me.columnCalcium.AllowDBNull = false
            Me.columnCalcium.DefaultValue = CType(0,Single)
            Me.columnIron.AllowDBNull = false
            Me.columnIron.DefaultValue = CType(0,Single)
            Me.columnMagnesium.AllowDBNull = false
            Me.columnMagnesium.DefaultValue = CType(0,Single)
            Me.columnPhosphorus.AllowDBNull = false
            Me.columnPhosphorus.DefaultValue = CType(0,Single)
            Me.columnPotassium.AllowDBNull = false
            Me.columnPotassium.DefaultValue = CType(0,Single)
            Me.columnSodium.AllowDBNull = false
            Me.columnSodium.DefaultValue = CType(0,Single)
            Me.columnZinc.AllowDBNull = false
            Me.columnZinc.DefaultValue = CType(0,Single)
            Me.columnVitamin_C.AllowDBNull = false
            Me.columnVitamin_C.DefaultValue = CType(0,Single)
            Me.columnThiamin.AllowDBNull = false
            Me.columnThiamin.DefaultValue = CType(0,Single)
            Me.columnRiboflavin.AllowDBNull = false
            Me.columnRiboflavin.DefaultValue = CType(0,Single)
            Me.columnNiacin.AllowDBNull = false
            Me.columnNiacin.DefaultValue = CType(0,Single)
            Me.columnPantothenic_acid.AllowDBNull = false
            Me.columnPantothenic_acid.DefaultValue = CType(0,Single)
            Me.columnVitamin_B6.AllowDBNull = false
            Me.columnVitamin_B6.DefaultValue = CType(0,Single)
            Me.columnFolic_acid.AllowDBNull = false
            Me.columnFolic_acid.DefaultValue = CType(0,Single)
            Me.columnVitamin_B12.AllowDBNull = false
            Me.columnVitamin_B12.DefaultValue = CType(0,Single)
            Me.columnVitamin_A.AllowDBNull = false
            Me.columnVitamin_A.DefaultValue = CType(0,Single)
            Me.columnVitamin_E.AllowDBNull = false
            Me.columnVitamin_E.DefaultValue = CType(0,Single)
            Me.columnVitamin_D.AllowDBNull = false
            Me.columnVitamin_D.DefaultValue = CType(0,Single)
            Me.columnMinValue.AllowDBNull = false
            Me.columnMinValue.DefaultValue = CType(0,Single)
            Me.columnMaxValue.DefaultValue = CType(0,Single)
            Me.columnUseThis.AllowDBNull = false
            Me.columnUseThis.DefaultValue = CType("y",String)
            Me.columnUseThis.MaxLength = 1
            Me.columnAmount.AllowDBNull = false
            Me.columnAmount.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFoodRow() As FoodRow
            Return CType(Me.NewRow,FoodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoodRowChangedEvent) Is Nothing) Then
                RaiseEvent FoodRowChanged(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoodRowChangingEvent) Is Nothing) Then
                RaiseEvent FoodRowChanging(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoodRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoodRowDeleted(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoodRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoodRowDeleting(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFoodRow(ByVal row As FoodRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FoodDataSetFormFood = New FoodDataSetFormFood()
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
            attribute2.FixedValue = "FoodDataTable"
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
    Public Class FoodRow
        Inherits Global.System.Data.DataRow
        
        Private tableFood As FoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFood = CType(Me.Table,FoodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoodID() As Integer
            Get
                Return CType(Me(Me.tableFood.FoodIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFood.FoodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Food() As String
            Get
                Return CType(Me(Me.tableFood.FoodColumn),String)
            End Get
            Set
                Me(Me.tableFood.FoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy() As Single
            Get
                Return CType(Me(Me.tableFood.EnergyColumn),Single)
            End Get
            Set
                Me(Me.tableFood.EnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protein() As Single
            Get
                Return CType(Me(Me.tableFood.ProteinColumn),Single)
            End Get
            Set
                Me(Me.tableFood.ProteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fat() As Single
            Get
                Return CType(Me(Me.tableFood.FatColumn),Single)
            End Get
            Set
                Me(Me.tableFood.FatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carbohydrate() As Single
            Get
                Return CType(Me(Me.tableFood.CarbohydrateColumn),Single)
            End Get
            Set
                Me(Me.tableFood.CarbohydrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fibre() As Single
            Get
                Return CType(Me(Me.tableFood.FibreColumn),Single)
            End Get
            Set
                Me(Me.tableFood.FibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugars() As Single
            Get
                Return CType(Me(Me.tableFood.SugarsColumn),Single)
            End Get
            Set
                Me(Me.tableFood.SugarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calcium() As Single
            Get
                Return CType(Me(Me.tableFood.CalciumColumn),Single)
            End Get
            Set
                Me(Me.tableFood.CalciumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iron() As Single
            Get
                Return CType(Me(Me.tableFood.IronColumn),Single)
            End Get
            Set
                Me(Me.tableFood.IronColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magnesium() As Single
            Get
                Return CType(Me(Me.tableFood.MagnesiumColumn),Single)
            End Get
            Set
                Me(Me.tableFood.MagnesiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phosphorus() As Single
            Get
                Return CType(Me(Me.tableFood.PhosphorusColumn),Single)
            End Get
            Set
                Me(Me.tableFood.PhosphorusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potassium() As Single
            Get
                Return CType(Me(Me.tableFood.PotassiumColumn),Single)
            End Get
            Set
                Me(Me.tableFood.PotassiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sodium() As Single
            Get
                Return CType(Me(Me.tableFood.SodiumColumn),Single)
            End Get
            Set
                Me(Me.tableFood.SodiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zinc() As Single
            Get
                Return CType(Me(Me.tableFood.ZincColumn),Single)
            End Get
            Set
                Me(Me.tableFood.ZincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_C() As Single
            Get
                Return CType(Me(Me.tableFood.Vitamin_CColumn),Single)
            End Get
            Set
                Me(Me.tableFood.Vitamin_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thiamin() As Single
            Get
                Return CType(Me(Me.tableFood.ThiaminColumn),Single)
            End Get
            Set
                Me(Me.tableFood.ThiaminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riboflavin() As Single
            Get
                Return CType(Me(Me.tableFood.RiboflavinColumn),Single)
            End Get
            Set
                Me(Me.tableFood.RiboflavinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Niacin() As Single
            Get
                Return CType(Me(Me.tableFood.NiacinColumn),Single)
            End Get
            Set
                Me(Me.tableFood.NiacinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pantothenic_acid() As Single
            Get
                Return CType(Me(Me.tableFood.Pantothenic_acidColumn),Single)
            End Get
            Set
                Me(Me.tableFood.Pantothenic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B6() As Single
            Get
                Return CType(Me(Me.tableFood.Vitamin_B6Column),Single)
            End Get
            Set
                Me(Me.tableFood.Vitamin_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folic_acid() As Single
            Get
                Return CType(Me(Me.tableFood.Folic_acidColumn),Single)
            End Get
            Set
                Me(Me.tableFood.Folic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B12() As Single
            Get
                Return CType(Me(Me.tableFood.Vitamin_B12Column),Single)
            End Get
            Set
                Me(Me.tableFood.Vitamin_B12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_A() As Single
            Get
                Return CType(Me(Me.tableFood.Vitamin_AColumn),Single)
            End Get
            Set
                Me(Me.tableFood.Vitamin_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_E() As Single
            Get
                Return CType(Me(Me.tableFood.Vitamin_EColumn),Single)
            End Get
            Set
                Me(Me.tableFood.Vitamin_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_D() As Single
            Get
                Return CType(Me(Me.tableFood.Vitamin_DColumn),Single)
            End Get
            Set
                Me(Me.tableFood.Vitamin_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinValue() As Single
            Get
                Return CType(Me(Me.tableFood.MinValueColumn),Single)
            End Get
            Set
                Me(Me.tableFood.MinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxValue() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFood.MaxValueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxValue' in table 'Food' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFood.MaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseThis() As String
            Get
                Return CType(Me(Me.tableFood.UseThisColumn),String)
            End Get
            Set
                Me(Me.tableFood.UseThisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Single
            Get
                Return CType(Me(Me.tableFood.AmountColumn),Single)
            End Get
            Set
                Me(Me.tableFood.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxValueNull() As Boolean
            Return Me.IsNull(Me.tableFood.MaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxValueNull()
            Me(Me.tableFood.MaxValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FoodRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FoodRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FoodRow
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
