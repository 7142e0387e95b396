Option Strict Off
Option Explicit On

Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class deDentalExamDataTable
        Inherits Global.System.Data.TypedTableBase(Of deDentalExamRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSrno = MyBase.Columns("Srno")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnDentalExam = MyBase.Columns("DentalExam")
            Me.columnCode = MyBase.Columns("Code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSrno = New Global.System.Data.DataColumn("Srno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrno)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate)
            Me.columnDentalExam = New Global.System.Data.DataColumn("DentalExam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDentalExam)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New deDentalExamRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(deDentalExamRow)
        End Function
    End Class
    
    Partial Public Class deAppoinDataTable
        Inherits Global.System.Data.TypedTableBase(Of deAppoinRow)
        
        Private columnA01 As Global.System.Data.DataColumn
        
        Private columnA02 As Global.System.Data.DataColumn
        
        Private columnA03 As Global.System.Data.DataColumn
        
        Private columnA04 As Global.System.Data.DataColumn
        
        Private columnA05 As Global.System.Data.DataColumn
        
        Private columnA06 As Global.System.Data.DataColumn
        
        Private columnA07 As Global.System.Data.DataColumn
        
        Private columnA08 As Global.System.Data.DataColumn
        
        Private columnA09 As Global.System.Data.DataColumn
        
        Private columnA10 As Global.System.Data.DataColumn
        
        Private columnA11 As Global.System.Data.DataColumn
        
        Private columnA12 As Global.System.Data.DataColumn
        
        Private columnA13 As Global.System.Data.DataColumn
        
        Private columnA14 As Global.System.Data.DataColumn
        
        Private columnA15 As Global.System.Data.DataColumn
        
        Private columnA16 As Global.System.Data.DataColumn
        
        Private columnA17 As Global.System.Data.DataColumn
        
        Private columnA18 As Global.System.Data.DataColumn
        
        Private columnA19 As Global.System.Data.DataColumn
        
        Private columnA20 As Global.System.Data.DataColumn
        
        Private columnB01 As Global.System.Data.DataColumn
        
        Private columnB02 As Global.System.Data.DataColumn
        
        Private columnB03 As Global.System.Data.DataColumn
        
        Private columnB04 As Global.System.Data.DataColumn
        
        Private columnB05 As Global.System.Data.DataColumn
        
        Private columnB06 As Global.System.Data.DataColumn
        
        Private columnB07 As Global.System.Data.DataColumn
        
        Private columnB08 As Global.System.Data.DataColumn
        
        Private columnB09 As Global.System.Data.DataColumn
        
        Private columnB10 As Global.System.Data.DataColumn
        
        Private columnB11 As Global.System.Data.DataColumn
        
        Private columnB12 As Global.System.Data.DataColumn
        
        Private columnB13 As Global.System.Data.DataColumn
        
        Private columnB14 As Global.System.Data.DataColumn
        
        Private columnB15 As Global.System.Data.DataColumn
        
        Private columnB16 As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnC01 As Global.System.Data.DataColumn
        
        Private columnC02 As Global.System.Data.DataColumn
        
        Private columnC03 As Global.System.Data.DataColumn
        
        Private columnC04 As Global.System.Data.DataColumn
        
        Private columnC05 As Global.System.Data.DataColumn
        
        Private columnC06 As Global.System.Data.DataColumn
        
        Private columnC07 As Global.System.Data.DataColumn
        
        Private columnC08 As Global.System.Data.DataColumn
        
        Private columnC09 As Global.System.Data.DataColumn
        
        Private columnC10 As Global.System.Data.DataColumn
        
        Private columnC11 As Global.System.Data.DataColumn
        
        Private columnC12 As Global.System.Data.DataColumn
        
        Private columnC13 As Global.System.Data.DataColumn
        
        Private columnC14 As Global.System.Data.DataColumn
        
        Private columnC15 As Global.System.Data.DataColumn
        
        Private columnC16 As Global.System.Data.DataColumn
        
        Private columnHoliday As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deAppoinRowChanging As deAppoinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deAppoinRowChanged As deAppoinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deAppoinRowDeleting As deAppoinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event deAppoinRowDeleted As deAppoinRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class deBillsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledeBills As deBillsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledeBills = CType(Me.Table,deBillsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class deDentalExamRow
        Inherits Global.System.Data.DataRow
        
        Private tabledeDentalExam As deDentalExamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledeDentalExam = CType(Me.Table,deDentalExamDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class deAppoinRow
        Inherits Global.System.Data.DataRow
        
        Private tabledeAppoin As deAppoinDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledeAppoin = CType(Me.Table,deAppoinDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class deBillsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As deBillsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As deBillsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As deBillsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class deDentalExamRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As deDentalExamRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As deDentalExamRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As deDentalExamRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class deAppoinRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As deAppoinRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As deAppoinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As deAppoinRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
