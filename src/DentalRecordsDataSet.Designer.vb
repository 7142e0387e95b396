Option Strict Off
Option Explicit On

Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class deBillsDataTable
        Inherits Global.System.Data.TypedTableBase(Of deBillsRow)
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnsrno As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnwork1 As Global.System.Data.DataColumn
        
        Private columnwork2 As Global.System.Data.DataColumn
        
        Private columnwork3 As Global.System.Data.DataColumn
        
        Private columnwork4 As Global.System.Data.DataColumn
        
        Private columnwork5 As Global.System.Data.DataColumn
        
        Private columnwork6 As Global.System.Data.DataColumn
        
        Private columnwork7 As Global.System.Data.DataColumn
        
        Private columnwork8 As Global.System.Data.DataColumn
        
        Private columnwork9 As Global.System.Data.DataColumn
        
        Private columnwork0 As Global.System.Data.DataColumn
        
        Private columnunit0 As Global.System.Data.DataColumn
        
        Private columnunit1 As Global.System.Data.DataColumn
        
        Private columnunit2 As Global.System.Data.DataColumn
        
        Private columnunit3 As Global.System.Data.DataColumn
        
        Private columnunit4 As Global.System.Data.DataColumn
        
        Private columnunit5 As Global.System.Data.DataColumn
        
        Private columnunit6 As Global.System.Data.DataColumn
        
        Private columnunit7 As Global.System.Data.DataColumn
        
        Private columnunit8 As Global.System.Data.DataColumn
        
        Private columnunit9 As Global.System.Data.DataColumn
        
        Private columnamt0 As Global.System.Data.DataColumn
        
        Private columnamt1 As Global.System.Data.DataColumn
        
        Private columnamt2 As Global.System.Data.DataColumn
        
        Private columnamt3 As Global.System.Data.DataColumn
        
        Private columnamt4 As Global.System.Data.DataColumn
        
        Private columnamt5 As Global.System.Data.DataColumn
        
        Private columnamt6 As Global.System.Data.DataColumn
        
        Private columnamt7 As Global.System.Data.DataColumn
        
        Private columnamt8 As Global.System.Data.DataColumn
        
        Private columnamt9 As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnbillno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property amt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property amt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property amt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property billnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbillno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As deBillsRow
            Get
                Return CType(Me.Rows(index),deBillsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deBillsRowChanging As deBillsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deBillsRowChanged As deBillsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deBillsRowDeleting As deBillsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deBillsRowDeleted As deBillsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AdddeBillsRow(ByVal row As deBillsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AdddeBillsRow(ByVal name As String, ByVal srno As Short, ByVal _date As Date, ByVal work1 As String, ByVal work2 As String, ByVal work3 As String, ByVal work4 As String, ByVal work5 As String, ByVal work6 As String, ByVal work7 As String, ByVal work8 As String, ByVal work9 As String, ByVal work0 As String, ByVal unit0 As Short, ByVal unit1 As Short, ByVal unit2 As Short, ByVal unit3 As Short, ByVal unit4 As Short, ByVal unit5 As Short, ByVal unit6 As Short, ByVal unit7 As Short, ByVal unit8 As Short, ByVal unit9 As Short, ByVal amt0 As Double, ByVal amt1 As Double, ByVal amt2 As Double, ByVal amt3 As Double, ByVal amt4 As Double, ByVal amt5 As Double, ByVal amt6 As Double, ByVal amt7 As Double, ByVal amt8 As Double, ByVal amt9 As Double, ByVal discount As Double, ByVal total As Double, ByVal billno As Short) As deBillsRow
            Dim rowdeBillsRow As deBillsRow = CType(Me.NewRow,deBillsRow)
            Dim columnValuesArray() As Object = New Object() {name, srno, _date, work1, work2, work3, work4, work5, work6, work7, work8, work9, work0, unit0, unit1, unit2, unit3, unit4, unit5, unit6, unit7, unit8, unit9, amt0, amt1, amt2, amt3, amt4, amt5, amt6, amt7, amt8, amt9, discount, total, billno}
            rowdeBillsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdeBillsRow)
            Return rowdeBillsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As deBillsDataTable = CType(MyBase.Clone,deBillsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New deBillsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnname = MyBase.Columns("name")
            Me.columnsrno = MyBase.Columns("srno")
            Me.columndate = MyBase.Columns("date")
            Me.columnwork1 = MyBase.Columns("work1")
            Me.columnwork2 = MyBase.Columns("work2")
            Me.columnwork3 = MyBase.Columns("work3")
            Me.columnwork4 = MyBase.Columns("work4")
            Me.columnwork5 = MyBase.Columns("work5")
            Me.columnwork6 = MyBase.Columns("work6")
            Me.columnwork7 = MyBase.Columns("work7")
            Me.columnwork8 = MyBase.Columns("work8")
            Me.columnwork9 = MyBase.Columns("work9")
            Me.columnwork0 = MyBase.Columns("work0")
            Me.columnunit0 = MyBase.Columns("unit0")
            Me.columnunit1 = MyBase.Columns("unit1")
            Me.columnunit2 = MyBase.Columns("unit2")
            Me.columnunit3 = MyBase.Columns("unit3")
            Me.columnunit4 = MyBase.Columns("unit4")
            Me.columnunit5 = MyBase.Columns("unit5")
            Me.columnunit6 = MyBase.Columns("unit6")
            Me.columnunit7 = MyBase.Columns("unit7")
            Me.columnunit8 = MyBase.Columns("unit8")
            Me.columnunit9 = MyBase.Columns("unit9")
            Me.columnamt0 = MyBase.Columns("amt0")
            Me.columnamt1 = MyBase.Columns("amt1")
            Me.columnamt2 = MyBase.Columns("amt2")
            Me.columnamt3 = MyBase.Columns("amt3")
            Me.columnamt4 = MyBase.Columns("amt4")
            Me.columnamt5 = MyBase.Columns("amt5")
            Me.columnamt6 = MyBase.Columns("amt6")
            Me.columnamt7 = MyBase.Columns("amt7")
            Me.columnamt8 = MyBase.Columns("amt8")
            Me.columnamt9 = MyBase.Columns("amt9")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columntotal = MyBase.Columns("total")
            Me.columnbillno = MyBase.Columns("billno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnsrno = New Global.System.Data.DataColumn("srno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrno)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
            Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnwork1 = New Global.System.Data.DataColumn("work1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork1)
            Me.columnwork2 = New Global.System.Data.DataColumn("work2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork2)
            Me.columnwork3 = New Global.System.Data.DataColumn("work3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork3)
            Me.columnwork4 = New Global.System.Data.DataColumn("work4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork4)
            Me.columnwork5 = New Global.System.Data.DataColumn("work5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork5)
            Me.columnwork6 = New Global.System.Data.DataColumn("work6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork6)
            Me.columnwork7 = New Global.System.Data.DataColumn("work7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork7)
            Me.columnwork8 = New Global.System.Data.DataColumn("work8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork8)
            Me.columnwork9 = New Global.System.Data.DataColumn("work9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork9)
            Me.columnwork0 = New Global.System.Data.DataColumn("work0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwork0)
            Me.columnunit0 = New Global.System.Data.DataColumn("unit0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit0)
            Me.columnunit1 = New Global.System.Data.DataColumn("unit1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit1)
            Me.columnunit2 = New Global.System.Data.DataColumn("unit2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit2)
            Me.columnunit3 = New Global.System.Data.DataColumn("unit3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit3)
            Me.columnunit4 = New Global.System.Data.DataColumn("unit4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit4)
            Me.columnunit5 = New Global.System.Data.DataColumn("unit5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit5)
            Me.columnunit6 = New Global.System.Data.DataColumn("unit6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit6)
            Me.columnunit7 = New Global.System.Data.DataColumn("unit7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit7)
            Me.columnunit8 = New Global.System.Data.DataColumn("unit8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit8)
            Me.columnunit9 = New Global.System.Data.DataColumn("unit9", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit9)
            Me.columnamt0 = New Global.System.Data.DataColumn("amt0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt0)
            Me.columnamt1 = New Global.System.Data.DataColumn("amt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt1)
            Me.columnamt2 = New Global.System.Data.DataColumn("amt2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt2)
            Me.columnamt3 = New Global.System.Data.DataColumn("amt3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt3)
            Me.columnamt4 = New Global.System.Data.DataColumn("amt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt4)
            Me.columnamt5 = New Global.System.Data.DataColumn("amt5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt5)
            Me.columnamt6 = New Global.System.Data.DataColumn("amt6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt6)
            Me.columnamt7 = New Global.System.Data.DataColumn("amt7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt7)
            Me.columnamt8 = New Global.System.Data.DataColumn("amt8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt8)
            Me.columnamt9 = New Global.System.Data.DataColumn("amt9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt9)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnbillno = New Global.System.Data.DataColumn("billno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillno)
            Me.columnname.MaxLength = 30
            Me.columnwork1.MaxLength = 50
            Me.columnwork2.MaxLength = 50
            Me.columnwork3.MaxLength = 50
            Me.columnwork4.MaxLength = 50
            Me.columnwork5.MaxLength = 50
            Me.columnwork6.MaxLength = 50
            Me.columnwork7.MaxLength = 50
            Me.columnwork8.MaxLength = 50
            Me.columnwork9.MaxLength = 50
            Me.columnwork0.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewdeBillsRow() As deBillsRow
            Return CType(Me.NewRow,deBillsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New deBillsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(deBillsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent deBillsRowChanged(Me, New deBillsRowChangeEvent(CType(e.Row,deBillsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent deBillsRowChanging(Me, New deBillsRowChangeEvent(CType(e.Row,deBillsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent deBillsRowDeleted(Me, New deBillsRowChangeEvent(CType(e.Row,deBillsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent deBillsRowDeleting(Me, New deBillsRowChangeEvent(CType(e.Row,deBillsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovedeBillsRow(ByVal row As deBillsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DentalRecordsDataSet = New DentalRecordsDataSet()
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
            attribute2.FixedValue = "deBillsDataTable"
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
    Partial Public Class deDentalExamDataTable
        Inherits Global.System.Data.TypedTableBase(Of deDentalExamRow)
        
        Private columnSrno As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnDentalExam As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "deDentalExam"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SrnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DentalExamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentalExam
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deDentalExamRowChanging As deDentalExamRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deDentalExamRowChanged As deDentalExamRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deDentalExamRowDeleting As deDentalExamRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deDentalExamRowDeleted As deDentalExamRowChangeEventHandler
        
    End Class
    
End Class
