'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FoodDataSetFormRDA"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class FoodDataSetFormRDA
    Inherits Global.System.Data.DataSet
    
    Private tableRDA As RDADataTable
    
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
            If (Not (ds.Tables("RDA")) Is Nothing) Then
                MyBase.Tables.Add(New RDADataTable(ds.Tables("RDA")))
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
    Public ReadOnly Property RDA() As RDADataTable
        Get
            Return Me.tableRDA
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
        Dim cln As FoodDataSetFormRDA = CType(MyBase.Clone,FoodDataSetFormRDA)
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
            If (Not (ds.Tables("RDA")) Is Nothing) Then
                MyBase.Tables.Add(New RDADataTable(ds.Tables("RDA")))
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
        Me.tableRDA = CType(MyBase.Tables("RDA"),RDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA) Is Nothing) Then
                Me.tableRDA.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FoodDataSetFormRDA"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FoodDataSetFormRDA.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRDA = New RDADataTable()
        MyBase.Tables.Add(Me.tableRDA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRDA() As Boolean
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
        Dim ds As FoodDataSetFormRDA = New FoodDataSetFormRDA()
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
    
    Public Delegate Sub RDARowChangeEventHandler(ByVal sender As Object, ByVal e As RDARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RDADataTable
        Inherits Global.System.Data.TypedTableBase(Of RDARow)
        
        Private columnGenderID As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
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
            Me.TableName = "RDA"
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
        Public ReadOnly Property GenderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RDARow
            Get
                Return CType(Me.Rows(index),RDARow)
            End Get
        End Property
        
        Public Event RDARowChanging As RDARowChangeEventHandler
        
        Public Event RDARowChanged As RDARowChangeEventHandler
        
        Public Event RDARowDeleting As RDARowChangeEventHandler
        
        Public Event RDARowDeleted As RDARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRDARow(ByVal row As RDARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRDARow( _
                    ByVal Gender As String,  _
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
                    ByVal Vitamin_D As Single) As RDARow
            Dim rowRDARow As RDARow = CType(Me.NewRow,RDARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Gender, Energy, Protein, Fat, Carbohydrate, Fibre, Sugars, Calcium, Iron, Magnesium, Phosphorus, Potassium, Sodium, Zinc, Vitamin_C, Thiamin, Riboflavin, Niacin, Pantothenic_acid, Vitamin_B6, Folic_acid, Vitamin_B12, Vitamin_A, Vitamin_E, Vitamin_D}
            rowRDARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRDARow)
            Return rowRDARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGenderID(ByVal GenderID As Integer) As RDARow
            Return CType(Me.Rows.Find(New Object() {GenderID}),RDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDADataTable = CType(MyBase.Clone,RDADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGenderID = MyBase.Columns("GenderID")
            Me.columnGender = MyBase.Columns("Gender")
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
            Me.columnGenderID = New Global.System.Data.DataColumn("GenderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenderID)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGenderID}, true))
            Me.columnGenderID.AutoIncrement = true
            Me.columnGenderID.AutoIncrementSeed = -1
            Me.columnGenderID.AutoIncrementStep = -1
            Me.columnGenderID.AllowDBNull = false
            Me.columnGenderID.ReadOnly = true
            Me.columnGenderID.Unique = true
            Me.columnGender.AllowDBNull = false
            Me.columnGender.MaxLength = 50
            Me.columnEnergy.AllowDBNull = false
            Me.columnProtein.AllowDBNull = false
            Me.columnFat.AllowDBNull = false
            Me.columnCarbohydrate.AllowDBNull = false
            Me.columnFibre.AllowDBNull = false
            Me.columnSugars.AllowDBNull = false
            Me.columnCalcium.AllowDBNull = false
            Me.columnIron.AllowDBNull = false
            Me.columnMagnesium.AllowDBNull = false
            Me.columnPhosphorus.AllowDBNull = false
            Me.columnPotassium.AllowDBNull = false
            Me.columnSodium.AllowDBNull = false
            Me.columnZinc.AllowDBNull = false
            Me.columnVitamin_C.AllowDBNull = false
            Me.columnThiamin.AllowDBNull = false
            Me.columnRiboflavin.AllowDBNull = false
            Me.columnNiacin.AllowDBNull = false
            Me.columnPantothenic_acid.AllowDBNull = false
            Me.columnVitamin_B6.AllowDBNull = false
            Me.columnFolic_acid.AllowDBNull = false
            Me.columnVitamin_B12.AllowDBNull = false
            Me.columnVitamin_A.AllowDBNull = false
            Me.columnVitamin_E.AllowDBNull = false
            Me.columnVitamin_D.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRDARow() As RDARow
            Return CType(Me.NewRow,RDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDARowChanged(Me, New RDARowChangeEvent(CType(e.Row,RDARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDARowChanging(Me, New RDARowChangeEvent(CType(e.Row,RDARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDARowDeleted(Me, New RDARowChangeEvent(CType(e.Row,RDARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDARowDeleting(Me, New RDARowChangeEvent(CType(e.Row,RDARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRDARow(ByVal row As RDARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FoodDataSetFormRDA = New FoodDataSetFormRDA()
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
            attribute2.FixedValue = "RDADataTable"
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
    Public Class RDARow
        Inherits Global.System.Data.DataRow
        
        Private tableRDA As RDADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRDA = CType(Me.Table,RDADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenderID() As Integer
            Get
                Return CType(Me(Me.tableRDA.GenderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRDA.GenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Return CType(Me(Me.tableRDA.GenderColumn),String)
            End Get
            Set
                Me(Me.tableRDA.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Energy() As Single
            Get
                Return CType(Me(Me.tableRDA.EnergyColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.EnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protein() As Single
            Get
                Return CType(Me(Me.tableRDA.ProteinColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.ProteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fat() As Single
            Get
                Return CType(Me(Me.tableRDA.FatColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.FatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carbohydrate() As Single
            Get
                Return CType(Me(Me.tableRDA.CarbohydrateColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.CarbohydrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fibre() As Single
            Get
                Return CType(Me(Me.tableRDA.FibreColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.FibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugars() As Single
            Get
                Return CType(Me(Me.tableRDA.SugarsColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.SugarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calcium() As Single
            Get
                Return CType(Me(Me.tableRDA.CalciumColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.CalciumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iron() As Single
            Get
                Return CType(Me(Me.tableRDA.IronColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.IronColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magnesium() As Single
            Get
                Return CType(Me(Me.tableRDA.MagnesiumColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.MagnesiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phosphorus() As Single
            Get
                Return CType(Me(Me.tableRDA.PhosphorusColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.PhosphorusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Potassium() As Single
            Get
                Return CType(Me(Me.tableRDA.PotassiumColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.PotassiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sodium() As Single
            Get
                Return CType(Me(Me.tableRDA.SodiumColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.SodiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zinc() As Single
            Get
                Return CType(Me(Me.tableRDA.ZincColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.ZincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_C() As Single
            Get
                Return CType(Me(Me.tableRDA.Vitamin_CColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.Vitamin_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Thiamin() As Single
            Get
                Return CType(Me(Me.tableRDA.ThiaminColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.ThiaminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Riboflavin() As Single
            Get
                Return CType(Me(Me.tableRDA.RiboflavinColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.RiboflavinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Niacin() As Single
            Get
                Return CType(Me(Me.tableRDA.NiacinColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.NiacinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pantothenic_acid() As Single
            Get
                Return CType(Me(Me.tableRDA.Pantothenic_acidColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.Pantothenic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B6() As Single
            Get
                Return CType(Me(Me.tableRDA.Vitamin_B6Column),Single)
            End Get
            Set
                Me(Me.tableRDA.Vitamin_B6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folic_acid() As Single
            Get
                Return CType(Me(Me.tableRDA.Folic_acidColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.Folic_acidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_B12() As Single
            Get
                Return CType(Me(Me.tableRDA.Vitamin_B12Column),Single)
            End Get
            Set
                Me(Me.tableRDA.Vitamin_B12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_A() As Single
            Get
                Return CType(Me(Me.tableRDA.Vitamin_AColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.Vitamin_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_E() As Single
            Get
                Return CType(Me(Me.tableRDA.Vitamin_EColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.Vitamin_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vitamin_D() As Single
            Get
                Return CType(Me(Me.tableRDA.Vitamin_DColumn),Single)
            End Get
            Set
                Me(Me.tableRDA.Vitamin_DColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RDARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RDARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RDARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RDARow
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
