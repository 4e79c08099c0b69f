Option Strict Off
Option Explicit On

Partial Public Class ApRadarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PCDataTable
        Inherits Global.System.Data.TypedTableBase(Of PCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ApRadarDataSet = New ApRadarDataSet()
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
            attribute2.FixedValue = "PCDataTable"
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
    Partial Public Class SynthsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SynthsRow)
        
        Private columnSynthID As Global.System.Data.DataColumn
        
        Private columnSynthType As Global.System.Data.DataColumn
        
        Private columnKeyItem As Global.System.Data.DataColumn
        
        Private columnInscribe As Global.System.Data.DataColumn
        
        Private columnAlchemy As Global.System.Data.DataColumn
        
        Private columnBonecraft As Global.System.Data.DataColumn
        
        Private columnClothcraft As Global.System.Data.DataColumn
        
        Private columnCooking As Global.System.Data.DataColumn
        
        Private columnGoldsmithing As Global.System.Data.DataColumn
        
        Private columnLeathercraft As Global.System.Data.DataColumn
        
        Private columnSmithing As Global.System.Data.DataColumn
        
        Private columnWoodworking As Global.System.Data.DataColumn
        
        Private columnCrystal As Global.System.Data.DataColumn
        
        Private columnHQCrystal As Global.System.Data.DataColumn
        
        Private columnIngredient1 As Global.System.Data.DataColumn
        
        Private columnIngredient2 As Global.System.Data.DataColumn
        
        Private columnIngredient3 As Global.System.Data.DataColumn
        
        Private columnIngredient4 As Global.System.Data.DataColumn
        
        Private columnIngredient5 As Global.System.Data.DataColumn
        
        Private columnIngredient6 As Global.System.Data.DataColumn
        
        Private columnIngredient7 As Global.System.Data.DataColumn
        
        Private columnIngredient8 As Global.System.Data.DataColumn
        
        Private columnHQ0 As Global.System.Data.DataColumn
        
        Private columnHQ1 As Global.System.Data.DataColumn
        
        Private columnHQ2 As Global.System.Data.DataColumn
        
        Private columnHQ3 As Global.System.Data.DataColumn
        
        Private columnHQ0Quantity As Global.System.Data.DataColumn
        
        Private columnHQ1Quantity As Global.System.Data.DataColumn
        
        Private columnHQ2Quantity As Global.System.Data.DataColumn
        
        Private columnHQ3Quantity As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Synths"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SynthIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSynthID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SynthTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSynthType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeyItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InscribeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscribe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlchemyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlchemy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BonecraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonecraft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClothcraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClothcraft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CookingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCooking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GoldsmithingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoldsmithing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeathercraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeathercraft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SmithingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmithing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WoodworkingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWoodworking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrystalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrystal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQCrystalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQCrystal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ingredient8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ0QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ0Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ1QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ1Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ2QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ2Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HQ3QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQ3Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SynthsRow
            Get
                Return CType(Me.Rows(index),SynthsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SynthsRowChanging As SynthsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SynthsRowChanged As SynthsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SynthsRowDeleting As SynthsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SynthsRowDeleted As SynthsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSynthsRow(ByVal row As SynthsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSynthsRow( _
                    ByVal SynthID As Integer,  _
                    ByVal SynthType As Integer,  _
                    ByVal KeyItem As String,  _
                    ByVal Inscribe As Boolean,  _
                    ByVal Alchemy As Integer,  _
                    ByVal Bonecraft As Integer,  _
                    ByVal Clothcraft As Integer,  _
                    ByVal Cooking As Integer,  _
                    ByVal Goldsmithing As Integer,  _
                    ByVal Leathercraft As Integer,  _
                    ByVal Smithing As Integer,  _
                    ByVal Woodworking As Integer,  _
                    ByVal Crystal As Integer,  _
                    ByVal HQCrystal As Integer,  _
                    ByVal Ingredient1 As Integer,  _
                    ByVal Ingredient2 As Integer,  _
                    ByVal Ingredient3 As Integer,  _
                    ByVal Ingredient4 As Integer,  _
                    ByVal Ingredient5 As Integer,  _
                    ByVal Ingredient6 As Integer,  _
                    ByVal Ingredient7 As Integer,  _
                    ByVal Ingredient8 As Integer,  _
                    ByVal HQ0 As Integer,  _
                    ByVal HQ1 As Integer,  _
                    ByVal HQ2 As Integer,  _
                    ByVal HQ3 As Integer,  _
                    ByVal HQ0Quantity As Integer,  _
                    ByVal HQ1Quantity As Integer,  _
                    ByVal HQ2Quantity As Integer,  _
                    ByVal HQ3Quantity As Integer) As SynthsRow
            Dim rowSynthsRow As SynthsRow = CType(Me.NewRow,SynthsRow)
            Dim columnValuesArray() As Object = New Object() {SynthID, SynthType, KeyItem, Inscribe, Alchemy, Bonecraft, Clothcraft, Cooking, Goldsmithing, Leathercraft, Smithing, Woodworking, Crystal, HQCrystal, Ingredient1, Ingredient2, Ingredient3, Ingredient4, Ingredient5, Ingredient6, Ingredient7, Ingredient8, HQ0, HQ1, HQ2, HQ3, HQ0Quantity, HQ1Quantity, HQ2Quantity, HQ3Quantity}
            rowSynthsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSynthsRow)
            Return rowSynthsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySynthID(ByVal SynthID As Integer) As SynthsRow
            Return CType(Me.Rows.Find(New Object() {SynthID}),SynthsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SynthsDataTable = CType(MyBase.Clone,SynthsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SynthsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSynthID = MyBase.Columns("SynthID")
            Me.columnSynthType = MyBase.Columns("SynthType")
            Me.columnKeyItem = MyBase.Columns("KeyItem")
            Me.columnInscribe = MyBase.Columns("Inscribe")
            Me.columnAlchemy = MyBase.Columns("Alchemy")
            Me.columnBonecraft = MyBase.Columns("Bonecraft")
            Me.columnClothcraft = MyBase.Columns("Clothcraft")
            Me.columnCooking = MyBase.Columns("Cooking")
            Me.columnGoldsmithing = MyBase.Columns("Goldsmithing")
            Me.columnLeathercraft = MyBase.Columns("Leathercraft")
            Me.columnSmithing = MyBase.Columns("Smithing")
            Me.columnWoodworking = MyBase.Columns("Woodworking")
            Me.columnCrystal = MyBase.Columns("Crystal")
            Me.columnHQCrystal = MyBase.Columns("HQCrystal")
            Me.columnIngredient1 = MyBase.Columns("Ingredient1")
            Me.columnIngredient2 = MyBase.Columns("Ingredient2")
            Me.columnIngredient3 = MyBase.Columns("Ingredient3")
            Me.columnIngredient4 = MyBase.Columns("Ingredient4")
            Me.columnIngredient5 = MyBase.Columns("Ingredient5")
            Me.columnIngredient6 = MyBase.Columns("Ingredient6")
            Me.columnIngredient7 = MyBase.Columns("Ingredient7")
            Me.columnIngredient8 = MyBase.Columns("Ingredient8")
            Me.columnHQ0 = MyBase.Columns("HQ0")
            Me.columnHQ1 = MyBase.Columns("HQ1")
            Me.columnHQ2 = MyBase.Columns("HQ2")
            Me.columnHQ3 = MyBase.Columns("HQ3")
            Me.columnHQ0Quantity = MyBase.Columns("HQ0Quantity")
            Me.columnHQ1Quantity = MyBase.Columns("HQ1Quantity")
            Me.columnHQ2Quantity = MyBase.Columns("HQ2Quantity")
            Me.columnHQ3Quantity = MyBase.Columns("HQ3Quantity")
        End Sub
        
    End Class
    
End Class
