Partial Public Class DataSetBudgets
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaymentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaymentsRow)
        
        Private columnSet_Number As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnAnalysis_Code As Global.System.Data.DataColumn
        
        Private columnSub_Code As Global.System.Data.DataColumn
        
        Private columnDesc As Global.System.Data.DataColumn
        
        Private columnQuantity_1 As Global.System.Data.DataColumn
        
        Private columnValue_1 As Global.System.Data.DataColumn
        
        Private columnQuantity_2 As Global.System.Data.DataColumn
        
        Private columnValue_2 As Global.System.Data.DataColumn
        
        Private columnQuantity_3 As Global.System.Data.DataColumn
        
        Private columnValue_3 As Global.System.Data.DataColumn
        
        Private columnQuantity_4 As Global.System.Data.DataColumn
        
        Private columnValue_4 As Global.System.Data.DataColumn
        
        Private columnQuantity_5 As Global.System.Data.DataColumn
        
        Private columnValue_5 As Global.System.Data.DataColumn
        
        Private columnQuantity_6 As Global.System.Data.DataColumn
        
        Private columnValue_6 As Global.System.Data.DataColumn
        
        Private columnQuantity_7 As Global.System.Data.DataColumn
        
        Private columnValue_7 As Global.System.Data.DataColumn
        
        Private columnQuantity_8 As Global.System.Data.DataColumn
        
        Private columnValue_8 As Global.System.Data.DataColumn
        
        Private columnQuantity_9 As Global.System.Data.DataColumn
        
        Private columnValue_9 As Global.System.Data.DataColumn
        
        Private columnQuantity_10 As Global.System.Data.DataColumn
        
        Private columnValue_10 As Global.System.Data.DataColumn
        
        Private columnQuantity_11 As Global.System.Data.DataColumn
        
        Private columnValue_11 As Global.System.Data.DataColumn
        
        Private columnQuantity_12 As Global.System.Data.DataColumn
        
        Private columnValue_12 As Global.System.Data.DataColumn
        
        Private columnTotal_Quantity As Global.System.Data.DataColumn
        
        Private columnTotal_Value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Value_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Quantity_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Value_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaymentsRow
            Get
                Return CType(Me.Rows(index),PaymentsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaymentsRowChanging As PaymentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaymentsRowChanged As PaymentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaymentsRowDeleting As PaymentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaymentsRowDeleted As PaymentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPaymentsRow(ByVal row As PaymentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPaymentsRow(ByVal Set_Number As String, ByVal Type As Integer, ByVal Analysis_Code As String, ByVal Sub_Code As String, ByVal Desc As String, ByVal Quantity_1 As Decimal, ByVal Value_1 As Decimal, ByVal Quantity_2 As Decimal, ByVal Value_2 As Decimal, ByVal Quantity_3 As Decimal, ByVal Value_3 As Decimal, ByVal Quantity_4 As Decimal, ByVal Value_4 As Decimal, ByVal Quantity_5 As Decimal, ByVal Value_5 As Decimal, ByVal Quantity_6 As Decimal, ByVal Value_6 As Decimal, ByVal Quantity_7 As Decimal, ByVal Value_7 As Decimal, ByVal Quantity_8 As Decimal, ByVal Value_8 As Decimal, ByVal Quantity_9 As Decimal, ByVal Value_9 As Decimal, ByVal Quantity_10 As Decimal, ByVal Value_10 As Decimal, ByVal Quantity_11 As Decimal, ByVal Value_11 As Decimal, ByVal Quantity_12 As Decimal, ByVal Value_12 As Decimal, ByVal Total_Quantity As Decimal, ByVal Total_Value As Decimal) As PaymentsRow
            Dim rowPaymentsRow As PaymentsRow = CType(Me.NewRow,PaymentsRow)
            Dim columnValuesArray() As Object = New Object() {Set_Number, Type, Analysis_Code, Sub_Code, Desc, Quantity_1, Value_1, Quantity_2, Value_2, Quantity_3, Value_3, Quantity_4, Value_4, Quantity_5, Value_5, Quantity_6, Value_6, Quantity_7, Value_7, Quantity_8, Value_8, Quantity_9, Value_9, Quantity_10, Value_10, Quantity_11, Value_11, Quantity_12, Value_12, Total_Quantity, Total_Value}
            rowPaymentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaymentsRow)
            Return rowPaymentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySet_NumberTypeAnalysis_CodeSub_Code(ByVal Set_Number As String, ByVal Type As Integer, ByVal Analysis_Code As String, ByVal Sub_Code As String) As PaymentsRow
            Return CType(Me.Rows.Find(New Object() {Set_Number, Type, Analysis_Code, Sub_Code}),PaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaymentsDataTable = CType(MyBase.Clone,PaymentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaymentsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSet_Number = MyBase.Columns("Set Number")
            Me.columnType = MyBase.Columns("Type")
            Me.columnAnalysis_Code = MyBase.Columns("Analysis Code")
            Me.columnSub_Code = MyBase.Columns("Sub Code")
            Me.columnDesc = MyBase.Columns("Desc")
            Me.columnQuantity_1 = MyBase.Columns("Quantity 1")
            Me.columnValue_1 = MyBase.Columns("Value 1")
            Me.columnQuantity_2 = MyBase.Columns("Quantity 2")
            Me.columnValue_2 = MyBase.Columns("Value 2")
            Me.columnQuantity_3 = MyBase.Columns("Quantity 3")
            Me.columnValue_3 = MyBase.Columns("Value 3")
            Me.columnQuantity_4 = MyBase.Columns("Quantity 4")
            Me.columnValue_4 = MyBase.Columns("Value 4")
            Me.columnQuantity_5 = MyBase.Columns("Quantity 5")
            Me.columnValue_5 = MyBase.Columns("Value 5")
            Me.columnQuantity_6 = MyBase.Columns("Quantity 6")
            Me.columnValue_6 = MyBase.Columns("Value 6")
            Me.columnQuantity_7 = MyBase.Columns("Quantity 7")
            Me.columnValue_7 = MyBase.Columns("Value 7")
            Me.columnQuantity_8 = MyBase.Columns("Quantity 8")
            Me.columnValue_8 = MyBase.Columns("Value 8")
            Me.columnQuantity_9 = MyBase.Columns("Quantity 9")
            Me.columnValue_9 = MyBase.Columns("Value 9")
            Me.columnQuantity_10 = MyBase.Columns("Quantity 10")
            Me.columnValue_10 = MyBase.Columns("Value 10")
            Me.columnQuantity_11 = MyBase.Columns("Quantity 11")
            Me.columnValue_11 = MyBase.Columns("Value 11")
            Me.columnQuantity_12 = MyBase.Columns("Quantity 12")
            Me.columnValue_12 = MyBase.Columns("Value 12")
            Me.columnTotal_Quantity = MyBase.Columns("Total Quantity")
            Me.columnTotal_Value = MyBase.Columns("Total Value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSet_Number = New Global.System.Data.DataColumn("Set Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSet_Number)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnAnalysis_Code = New Global.System.Data.DataColumn("Analysis Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysis_Code)
            Me.columnSub_Code = New Global.System.Data.DataColumn("Sub Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSub_Code)
            Me.columnDesc = New Global.System.Data.DataColumn("Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc)
            Me.columnQuantity_1 = New Global.System.Data.DataColumn("Quantity 1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_1)
            Me.columnValue_1 = New Global.System.Data.DataColumn("Value 1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_1)
            Me.columnQuantity_2 = New Global.System.Data.DataColumn("Quantity 2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_2)
            Me.columnValue_2 = New Global.System.Data.DataColumn("Value 2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_2)
            Me.columnQuantity_3 = New Global.System.Data.DataColumn("Quantity 3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_3)
            Me.columnValue_3 = New Global.System.Data.DataColumn("Value 3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_3)
            Me.columnQuantity_4 = New Global.System.Data.DataColumn("Quantity 4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_4)
            Me.columnValue_4 = New Global.System.Data.DataColumn("Value 4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_4)
            Me.columnQuantity_5 = New Global.System.Data.DataColumn("Quantity 5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_5)
            Me.columnValue_5 = New Global.System.Data.DataColumn("Value 5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_5)
            Me.columnQuantity_6 = New Global.System.Data.DataColumn("Quantity 6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_6)
            Me.columnValue_6 = New Global.System.Data.DataColumn("Value 6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_6)
            Me.columnQuantity_7 = New Global.System.Data.DataColumn("Quantity 7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_7)
            Me.columnValue_7 = New Global.System.Data.DataColumn("Value 7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_7)
            Me.columnQuantity_8 = New Global.System.Data.DataColumn("Quantity 8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_8)
            Me.columnValue_8 = New Global.System.Data.DataColumn("Value 8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_8)
            Me.columnQuantity_9 = New Global.System.Data.DataColumn("Quantity 9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_9)
            Me.columnValue_9 = New Global.System.Data.DataColumn("Value 9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_9)
            Me.columnQuantity_10 = New Global.System.Data.DataColumn("Quantity 10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_10)
            Me.columnValue_10 = New Global.System.Data.DataColumn("Value 10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_10)
            Me.columnQuantity_11 = New Global.System.Data.DataColumn("Quantity 11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_11)
            Me.columnValue_11 = New Global.System.Data.DataColumn("Value 11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_11)
            Me.columnQuantity_12 = New Global.System.Data.DataColumn("Quantity 12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_12)
            Me.columnValue_12 = New Global.System.Data.DataColumn("Value 12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue_12)
            Me.columnTotal_Quantity = New Global.System.Data.DataColumn("Total Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Quantity)
            Me.columnTotal_Value = New Global.System.Data.DataColumn("Total Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSet_Number, Me.columnType, Me.columnAnalysis_Code, Me.columnSub_Code}, true))
            Me.columnSet_Number.AllowDBNull = false
            Me.columnSet_Number.MaxLength = 5
            Me.columnType.AllowDBNull = false
            Me.columnAnalysis_Code.AllowDBNull = false
            Me.columnAnalysis_Code.MaxLength = 4
            Me.columnSub_Code.AllowDBNull = false
            Me.columnSub_Code.MaxLength = 3
            Me.columnDesc.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaymentsRow() As PaymentsRow
            Return CType(Me.NewRow,PaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaymentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PaymentsRowChangedEvent) Is Nothing) Then
                RaiseEvent PaymentsRowChanged(Me, New PaymentsRowChangeEvent(CType(e.Row,PaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PaymentsRowChangingEvent) Is Nothing) Then
                RaiseEvent PaymentsRowChanging(Me, New PaymentsRowChangeEvent(CType(e.Row,PaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaymentsRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaymentsRowDeleted(Me, New PaymentsRowChangeEvent(CType(e.Row,PaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaymentsRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaymentsRowDeleting(Me, New PaymentsRowChangeEvent(CType(e.Row,PaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaymentsRow(ByVal row As PaymentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetBudgets = New DataSetBudgets()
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
            attribute2.FixedValue = "PaymentsDataTable"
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
    Partial Public Class Closing_CreditorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Closing_CreditorsRow)
        
        Private columnSet_Number As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnAnalysis_Code As Global.System.Data.DataColumn
        
        Private columnSub_Code As Global.System.Data.DataColumn
        
        Private columnDesc As Global.System.Data.DataColumn
        
        Private columnClosing_Quantity As Global.System.Data.DataColumn
        
        Private columnClosing_Value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Closing Creditors"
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
        Public ReadOnly Property Set_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSet_Number
            End Get
        End Property
        
    End Class
    
End Class
