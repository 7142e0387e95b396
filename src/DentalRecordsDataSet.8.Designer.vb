Option Strict Off
Option Explicit On

Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class defamilyDataTable
    Inherits Global.System.Data.TypedTableBase(Of defamilyRow)
    
    Private columnid As Global.System.Data.DataColumn
    
    Private columnname As Global.System.Data.DataColumn
    
    Private columndate As Global.System.Data.DataColumn
    
    Private columnadd1 As Global.System.Data.DataColumn
    
    Private columnadd2 As Global.System.Data.DataColumn
    
    Private columnadd3 As Global.System.Data.DataColumn
    
    Private columntel As Global.System.Data.DataColumn
    
    Private columntel2 As Global.System.Data.DataColumn
    
    Private columnlvisit As Global.System.Data.DataColumn
    
    Private columnfamilydue As Global.System.Data.DataColumn
    
    Private columnfamilypaid As Global.System.Data.DataColumn
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.TableName = "defamily"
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
    Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnname
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columndate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property add1Column() As Global.System.Data.DataColumn
        Get
            Return Me.columnadd1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property add2Column() As Global.System.Data.DataColumn
        Get
            Return Me.columnadd2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property add3Column() As Global.System.Data.DataColumn
        Get
            Return Me.columnadd3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columntel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property tel2Column() As Global.System.Data.DataColumn
        Get
            Return Me.columntel2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property lvisitColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnlvisit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property familydueColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnfamilydue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property familypaidColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnfamilypaid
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
    Public Default ReadOnly Property Item(ByVal index As Integer) As defamilyRow
        Get
            Return CType(Me.Rows(index),defamilyRow)
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event defamilyRowChanging As defamilyRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event defamilyRowChanged As defamilyRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event defamilyRowDeleting As defamilyRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event defamilyRowDeleted As defamilyRowChangeEventHandler
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overloads Sub AdddefamilyRow(ByVal row As defamilyRow)
        Me.Rows.Add(row)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overloads Function AdddefamilyRow(ByVal id As Integer, ByVal name As String, ByVal _date As Date, ByVal add1 As String, ByVal add2 As String, ByVal add3 As String, ByVal tel As String, ByVal tel2 As String, ByVal lvisit As Date, ByVal familydue As Double, ByVal familypaid As Double) As defamilyRow
        Dim rowdefamilyRow As defamilyRow = CType(Me.NewRow,defamilyRow)
        Dim columnValuesArray() As Object = New Object() {id, name, _date, add1, add2, add3, tel, tel2, lvisit, familydue, familypaid}
        rowdefamilyRow.ItemArray = columnValuesArray
        Me.Rows.Add(rowdefamilyRow)
        Return rowdefamilyRow
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataTable
        Dim cln As defamilyDataTable = CType(MyBase.Clone,defamilyDataTable)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
        Return New defamilyDataTable()
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars()
        Me.columnid = MyBase.Columns("id")
        Me.columnname = MyBase.Columns("name")
        Me.columndate = MyBase.Columns("date")
        Me.columnadd1 = MyBase.Columns("add1")
        Me.columnadd2 = MyBase.Columns("add2")
        Me.columnadd3 = MyBase.Columns("add3")
        Me.columntel = MyBase.Columns("tel")
        Me.columntel2 = MyBase.Columns("tel2")
        Me.columnlvisit = MyBase.Columns("lvisit")
        Me.columnfamilydue = MyBase.Columns("familydue")
        Me.columnfamilypaid = MyBase.Columns("familypaid")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnid)
        Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnname)
        Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
        Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
        Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
        Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
        MyBase.Columns.Add(Me.columndate)
        Me.columnadd1 = New Global.System.Data.DataColumn("add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnadd1)
        Me.columnadd2 = New Global.System.Data.DataColumn("add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnadd2)
        Me.columnadd3 = New Global.System.Data.DataColumn("add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnadd3)
        Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columntel)
        Me.columntel2 = New Global.System.Data.DataColumn("tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columntel2)
        Me.columnlvisit = New Global.System.Data.DataColumn("lvisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnlvisit)
        Me.columnfamilydue = New Global.System.Data.DataColumn("familydue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnfamilydue)
        Me.columnfamilypaid = New Global.System.Data.DataColumn("familypaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnfamilypaid)
        Me.columnname.MaxLength = 50
        Me.columnadd1.MaxLength = 50
        Me.columnadd2.MaxLength = 50
        Me.columnadd3.MaxLength = 50
        Me.columntel.MaxLength = 50
        Me.columntel2.MaxLength = 50
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function NewdefamilyRow() As defamilyRow
        Return CType(Me.NewRow,defamilyRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
        Return New defamilyRow(builder)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetRowType() As Global.System.Type
        Return GetType(defamilyRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanged(e)
        RaiseEvent defamilyRowChanged(Me, New defamilyRowChangeEvent(CType(e.Row,defamilyRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanging(e)
        RaiseEvent defamilyRowChanging(Me, New defamilyRowChangeEvent(CType(e.Row,defamilyRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowDeleted(e)
        RaiseEvent defamilyRowDeleted(Me, New defamilyRowChangeEvent(CType(e.Row,defamilyRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowDeleting(e)
        RaiseEvent defamilyRowDeleting(Me, New defamilyRowChangeEvent(CType(e.Row,defamilyRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub RemovedefamilyRow(ByVal row As defamilyRow)
        Me.Rows.Remove(row)
    End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class deworkDataTable
    Inherits Global.System.Data.TypedTableBase(Of deworkRow)
    
    Private columnsrno As Global.System.Data.DataColumn
    
    Private columndate As Global.System.Data.DataColumn
    
    Private columndue As Global.System.Data.DataColumn
    
    Private columnpaid As Global.System.Data.DataColumn
    
    Private columnproduct As Global.System.Data.DataColumn
    
    Private columntype As Global.System.Data.DataColumn
    
    Private columnoperator As Global.System.Data.DataColumn
    
    Private columnperiods As Global.System.Data.DataColumn
    
    Private columncb As Global.System.Data.DataColumn
    
    Private columnunits As Global.System.Data.DataColumn
    
    Private columnwork As Global.System.Data.DataColumn
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.TableName = "dework"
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
    Public ReadOnly Property srnoColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnsrno
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columndate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property dueColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columndue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property paidColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnpaid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property productColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnproduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columntype
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property operatorColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnoperator
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property periodsColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnperiods
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property cbColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columncb
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property unitsColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnunits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property workColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnwork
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
    Public Default ReadOnly Property Item(ByVal index As Integer) As deworkRow
        Get
            Return CType(Me.Rows(index),deworkRow)
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event deworkRowChanging As deworkRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event deworkRowChanged As deworkRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event deworkRowDeleting As deworkRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event deworkRowDeleted As deworkRowChangeEventHandler
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overloads Sub AdddeworkRow(ByVal row As deworkRow)
        Me.Rows.Add(row)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overloads Function AdddeworkRow(ByVal srno As Short, ByVal _date As Date, ByVal due As Double, ByVal paid As Double, ByVal product As Short, ByVal type As String, ByVal _operator As String, ByVal periods As Short, ByVal cb As String, ByVal units As Short, ByVal work As String) As deworkRow
        Dim rowdeworkRow As deworkRow = CType(Me.NewRow,deworkRow)
        Dim columnValuesArray() As Object = New Object() {srno, _date, due, paid, product, type, _operator, periods, cb, units, work}
        rowdeworkRow.ItemArray = columnValuesArray
        Me.Rows.Add(rowdeworkRow)
        Return rowdeworkRow
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataTable
        Dim cln As deworkDataTable = CType(MyBase.Clone,deworkDataTable)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
        Return New deworkDataTable()
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars()
        Me.columnsrno = MyBase.Columns("srno")
        Me.columndate = MyBase.Columns("date")
        Me.columndue = MyBase.Columns("due")
        Me.columnpaid = MyBase.Columns("paid")
        Me.columnproduct = MyBase.Columns("product")
        Me.columntype = MyBase.Columns("type")
        Me.columnoperator = MyBase.Columns("operator")
        Me.columnperiods = MyBase.Columns("periods")
        Me.columncb = MyBase.Columns("cb")
        Me.columnunits = MyBase.Columns("units")
        Me.columnwork = MyBase.Columns("work")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.columnsrno = New Global.System.Data.DataColumn("srno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnsrno)
        Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
        Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "dateColumn")
        Me.columndate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columndate")
        Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
        MyBase.Columns.Add(Me.columndate)
        Me.columndue = New Global.System.Data.DataColumn("due", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columndue)
        Me.columnpaid = New Global.System.Data.DataColumn("paid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnpaid)
        Me.columnproduct = New Global.System.Data.DataColumn("product", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnproduct)
        Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columntype)
        Me.columnoperator = New Global.System.Data.DataColumn("operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        Me.columnoperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "operatorColumn")
        Me.columnoperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnoperator")
        Me.columnoperator.ExtendedProperties.Add("Generator_UserColumnName", "operator")
        MyBase.Columns.Add(Me.columnoperator)
        Me.columnperiods = New Global.System.Data.DataColumn("periods", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnperiods)
        Me.columncb = New Global.System.Data.DataColumn("cb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columncb)
        Me.columnunits = New Global.System.Data.DataColumn("units", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnunits)
        Me.columnwork = New Global.System.Data.DataColumn("work", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnwork)
        Me.columntype.MaxLength = 30
        Me.columnoperator.MaxLength = 30
        Me.columncb.MaxLength = 1
        Me.columnwork.MaxLength = 536870910
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function NewdeworkRow() As deworkRow
        Return CType(Me.NewRow,deworkRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
        Return New deworkRow(builder)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetRowType() As Global.System.Type
        Return GetType(deworkRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanged(e)
        RaiseEvent deworkRowChanged(Me, New deworkRowChangeEvent(CType(e.Row,deworkRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanging(e)
        RaiseEvent deworkRowChanging(Me, New deworkRowChangeEvent(CType(e.Row,deworkRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowDeleted(e)
        RaiseEvent deworkRowDeleted(Me, New deworkRowChangeEvent(CType(e.Row,deworkRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowDeleting(e)
        RaiseEvent deworkRowDeleting(Me, New deworkRowChangeEvent(CType(e.Row,deworkRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub RemovedeworkRow(ByVal row As deworkRow)
        Me.Rows.Remove(row)
    End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class desystemDataTable
    Inherits Global.System.Data.TypedTableBase(Of desystemRow)
    
    Private columntype As Global.System.Data.DataColumn
    
    Private columncomplaint As Global.System.Data.DataColumn
    
    Private columnoccupation As Global.System.Data.DataColumn
    
    Private columnhealth As Global.System.Data.DataColumn
    
    Private columnwork As Global.System.Data.DataColumn
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.TableName = "desystem"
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
    Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columntype
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property complaintColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columncomplaint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property occupationColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnoccupation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property healthColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnhealth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property workColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnwork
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
    Public Default ReadOnly Property Item(ByVal index As Integer) As desystemRow
        Get
            Return CType(Me.Rows(index),desystemRow)
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event desystemRowChanging As desystemRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event desystemRowChanged As desystemRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event desystemRowDeleting As desystemRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Event desystemRowDeleted As desystemRowChangeEventHandler
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overloads Sub AdddesystemRow(ByVal row As desystemRow)
        Me.Rows.Add(row)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overloads Function AdddesystemRow(ByVal type As String, ByVal complaint As String, ByVal occupation As String, ByVal health As String, ByVal work As String) As desystemRow
        Dim rowdesystemRow As desystemRow = CType(Me.NewRow,desystemRow)
        Dim columnValuesArray() As Object = New Object() {type, complaint, occupation, health, work}
        rowdesystemRow.ItemArray = columnValuesArray
        Me.Rows.Add(rowdesystemRow)
        Return rowdesystemRow
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataTable
        Dim cln As desystemDataTable = CType(MyBase.Clone,desystemDataTable)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
        Return New desystemDataTable()
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars()
        Me.columntype = MyBase.Columns("type")
        Me.columncomplaint = MyBase.Columns("complaint")
        Me.columnoccupation = MyBase.Columns("occupation")
        Me.columnhealth = MyBase.Columns("health")
        Me.columnwork = MyBase.Columns("work")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columntype)
        Me.columncomplaint = New Global.System.Data.DataColumn("complaint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columncomplaint)
        Me.columnoccupation = New Global.System.Data.DataColumn("occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnoccupation)
        Me.columnhealth = New Global.System.Data.DataColumn("health", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnhealth)
        Me.columnwork = New Global.System.Data.DataColumn("work", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.columnwork)
        Me.columntype.MaxLength = 30
        Me.columncomplaint.MaxLength = 50
        Me.columnoccupation.MaxLength = 50
        Me.columnhealth.MaxLength = 200
        Me.columnwork.MaxLength = 255
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function NewdesystemRow() As desystemRow
        Return CType(Me.NewRow,desystemRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
        Return New desystemRow(builder)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetRowType() As Global.System.Type
        Return GetType(desystemRow)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanged(e)
        RaiseEvent desystemRowChanged(Me, New desystemRowChangeEvent(CType(e.Row,desystemRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowChanging(e)
        RaiseEvent desystemRowChanging(Me, New desystemRowChangeEvent(CType(e.Row,desystemRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowDeleted(e)
        RaiseEvent desystemRowDeleted(Me, New desystemRowChangeEvent(CType(e.Row,desystemRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
        MyBase.OnRowDeleting(e)
        RaiseEvent desystemRowDeleting(Me, New desystemRowChangeEvent(CType(e.Row,desystemRow), e.Action))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub RemovedesystemRow(ByVal row As desystemRow)
        Me.Rows.Remove(row)
    End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class defamilyRow
    Inherits Global.System.Data.DataRow
    
    Private tabledefamily As defamilyDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
        MyBase.New(rb)
        Me.tabledefamily = CType(Me.Table,defamilyDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property id() As Integer
        Get
            Try 
                Return CType(Me(Me.tabledefamily.idColumn),Integer)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.idColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property name() As String
        Get
            Try 
                Return CType(Me(Me.tabledefamily.nameColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.nameColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property _date() As Date
        Get
            Try 
                Return CType(Me(Me.tabledefamily.dateColumn),Date)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.dateColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property add1() As String
        Get
            Try 
                Return CType(Me(Me.tabledefamily.add1Column),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'add1' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.add1Column) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property add2() As String
        Get
            Try 
                Return CType(Me(Me.tabledefamily.add2Column),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'add2' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.add2Column) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property add3() As String
        Get
            Try 
                Return CType(Me(Me.tabledefamily.add3Column),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'add3' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.add3Column) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property tel() As String
        Get
            Try 
                Return CType(Me(Me.tabledefamily.telColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.telColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property tel2() As String
        Get
            Try 
                Return CType(Me(Me.tabledefamily.tel2Column),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'tel2' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.tel2Column) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property lvisit() As Date
        Get
            Try 
                Return CType(Me(Me.tabledefamily.lvisitColumn),Date)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'lvisit' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.lvisitColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property familydue() As Double
        Get
            Try 
                Return CType(Me(Me.tabledefamily.familydueColumn),Double)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'familydue' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.familydueColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property familypaid() As Double
        Get
            Try 
                Return CType(Me(Me.tabledefamily.familypaidColumn),Double)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'familypaid' in table 'defamily' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledefamily.familypaidColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsidNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.idColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetidNull()
        Me(Me.tabledefamily.idColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsnameNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.nameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetnameNull()
        Me(Me.tabledefamily.nameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Is_dateNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.dateColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Set_dateNull()
        Me(Me.tabledefamily.dateColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Isadd1Null() As Boolean
        Return Me.IsNull(Me.tabledefamily.add1Column)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Setadd1Null()
        Me(Me.tabledefamily.add1Column) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Isadd2Null() As Boolean
        Return Me.IsNull(Me.tabledefamily.add2Column)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Setadd2Null()
        Me(Me.tabledefamily.add2Column) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Isadd3Null() As Boolean
        Return Me.IsNull(Me.tabledefamily.add3Column)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Setadd3Null()
        Me(Me.tabledefamily.add3Column) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IstelNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.telColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SettelNull()
        Me(Me.tabledefamily.telColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Istel2Null() As Boolean
        Return Me.IsNull(Me.tabledefamily.tel2Column)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Settel2Null()
        Me(Me.tabledefamily.tel2Column) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IslvisitNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.lvisitColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetlvisitNull()
        Me(Me.tabledefamily.lvisitColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsfamilydueNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.familydueColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetfamilydueNull()
        Me(Me.tabledefamily.familydueColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsfamilypaidNull() As Boolean
        Return Me.IsNull(Me.tabledefamily.familypaidColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetfamilypaidNull()
        Me(Me.tabledefamily.familypaidColumn) = Global.System.Convert.DBNull
    End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class deworkRow
    Inherits Global.System.Data.DataRow
    
    Private tabledework As deworkDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
        MyBase.New(rb)
        Me.tabledework = CType(Me.Table,deworkDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property srno() As Short
        Get
            Try 
                Return CType(Me(Me.tabledework.srnoColumn),Short)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'srno' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.srnoColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property _date() As Date
        Get
            Try 
                Return CType(Me(Me.tabledework.dateColumn),Date)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.dateColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property due() As Double
        Get
            Try 
                Return CType(Me(Me.tabledework.dueColumn),Double)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'due' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.dueColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property paid() As Double
        Get
            Try 
                Return CType(Me(Me.tabledework.paidColumn),Double)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'paid' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.paidColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property product() As Short
        Get
            Try 
                Return CType(Me(Me.tabledework.productColumn),Short)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'product' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.productColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property type() As String
        Get
            Try 
                Return CType(Me(Me.tabledework.typeColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.typeColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property _operator() As String
        Get
            Try 
                Return CType(Me(Me.tabledework.operatorColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'operator' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.operatorColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property periods() As Short
        Get
            Try 
                Return CType(Me(Me.tabledework.periodsColumn),Short)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'periods' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.periodsColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property cb() As String
        Get
            Try 
                Return CType(Me(Me.tabledework.cbColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'cb' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.cbColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property units() As Short
        Get
            Try 
                Return CType(Me(Me.tabledework.unitsColumn),Short)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'units' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.unitsColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property work() As String
        Get
            Try 
                Return CType(Me(Me.tabledework.workColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'work' in table 'dework' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledework.workColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IssrnoNull() As Boolean
        Return Me.IsNull(Me.tabledework.srnoColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetsrnoNull()
        Me(Me.tabledework.srnoColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Is_dateNull() As Boolean
        Return Me.IsNull(Me.tabledework.dateColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Set_dateNull()
        Me(Me.tabledework.dateColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsdueNull() As Boolean
        Return Me.IsNull(Me.tabledework.dueColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetdueNull()
        Me(Me.tabledework.dueColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IspaidNull() As Boolean
        Return Me.IsNull(Me.tabledework.paidColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetpaidNull()
        Me(Me.tabledework.paidColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsproductNull() As Boolean
        Return Me.IsNull(Me.tabledework.productColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetproductNull()
        Me(Me.tabledework.productColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IstypeNull() As Boolean
        Return Me.IsNull(Me.tabledework.typeColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SettypeNull()
        Me(Me.tabledework.typeColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function Is_operatorNull() As Boolean
        Return Me.IsNull(Me.tabledework.operatorColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub Set_operatorNull()
        Me(Me.tabledework.operatorColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsperiodsNull() As Boolean
        Return Me.IsNull(Me.tabledework.periodsColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetperiodsNull()
        Me(Me.tabledework.periodsColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IscbNull() As Boolean
        Return Me.IsNull(Me.tabledework.cbColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetcbNull()
        Me(Me.tabledework.cbColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsunitsNull() As Boolean
        Return Me.IsNull(Me.tabledework.unitsColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetunitsNull()
        Me(Me.tabledework.unitsColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsworkNull() As Boolean
        Return Me.IsNull(Me.tabledework.workColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetworkNull()
        Me(Me.tabledework.workColumn) = Global.System.Convert.DBNull
    End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class desystemRow
    Inherits Global.System.Data.DataRow
    
    Private tabledesystem As desystemDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
        MyBase.New(rb)
        Me.tabledesystem = CType(Me.Table,desystemDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property type() As String
        Get
            Try 
                Return CType(Me(Me.tabledesystem.typeColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'desystem' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledesystem.typeColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property complaint() As String
        Get
            Try 
                Return CType(Me(Me.tabledesystem.complaintColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'complaint' in table 'desystem' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledesystem.complaintColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property occupation() As String
        Get
            Try 
                Return CType(Me(Me.tabledesystem.occupationColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'occupation' in table 'desystem' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledesystem.occupationColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property health() As String
        Get
            Try 
                Return CType(Me(Me.tabledesystem.healthColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'health' in table 'desystem' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledesystem.healthColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property work() As String
        Get
            Try 
                Return CType(Me(Me.tabledesystem.workColumn),String)
            Catch e As Global.System.InvalidCastException
                Throw New Global.System.Data.StrongTypingException("The value for column 'work' in table 'desystem' is DBNull.", e)
            End Try
        End Get
        Set
            Me(Me.tabledesystem.workColumn) = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IstypeNull() As Boolean
        Return Me.IsNull(Me.tabledesystem.typeColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SettypeNull()
        Me(Me.tabledesystem.typeColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IscomplaintNull() As Boolean
        Return Me.IsNull(Me.tabledesystem.complaintColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetcomplaintNull()
        Me(Me.tabledesystem.complaintColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsoccupationNull() As Boolean
        Return Me.IsNull(Me.tabledesystem.occupationColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetoccupationNull()
        Me(Me.tabledesystem.occupationColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IshealthNull() As Boolean
        Return Me.IsNull(Me.tabledesystem.healthColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SethealthNull()
        Me(Me.tabledesystem.healthColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Function IsworkNull() As Boolean
        Return Me.IsNull(Me.tabledesystem.workColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub SetworkNull()
        Me(Me.tabledesystem.workColumn) = Global.System.Convert.DBNull
    End Sub
    End Class
    
End Class
