Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class depatDataTable
        Inherits Global.System.Data.TypedTableBase(Of depatRow)
        
        Private columnFAMILYNO As Global.System.Data.DataColumn
        
        Private columnSRNO As Global.System.Data.DataColumn
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnAGE As Global.System.Data.DataColumn
        
        Private columnSEX As Global.System.Data.DataColumn
        
        Private columnOCCUPATION As Global.System.Data.DataColumn
        
        Private columnCOMPLAINT As Global.System.Data.DataColumn
        
        Private columnHEALTH As Global.System.Data.DataColumn
        
        Private columnSTAT As Global.System.Data.DataColumn
        
        Private columnDUE As Global.System.Data.DataColumn
        
        Private columnPAID As Global.System.Data.DataColumn
        
        Private columnASA As Global.System.Data.DataColumn
        
        Private columnRECALL As Global.System.Data.DataColumn
        
        Private columnRXPLAN As Global.System.Data.DataColumn
        
        Private columnMEMO As Global.System.Data.DataColumn
        
        Private columnLVISIT As Global.System.Data.DataColumn
        
        Private columnREFERRED_BY As Global.System.Data.DataColumn
        
        Private columnF As Global.System.Data.DataColumn
        
        Private _columnS As Global.System.Data.DataColumn
        
        Private columnO As Global.System.Data.DataColumn
        
        Private columnI As Global.System.Data.DataColumn
        
        Private columnX As Global.System.Data.DataColumn
        
        Private columnT18 As Global.System.Data.DataColumn
        
        Private columnT17 As Global.System.Data.DataColumn
        
        Private columnT16 As Global.System.Data.DataColumn
        
        Private columnT15 As Global.System.Data.DataColumn
        
        Private columnT14 As Global.System.Data.DataColumn
        
        Private columnT13 As Global.System.Data.DataColumn
        
        Private columnT12 As Global.System.Data.DataColumn
        
        Private columnT11 As Global.System.Data.DataColumn
        
        Private columnT21 As Global.System.Data.DataColumn
        
        Private columnT22 As Global.System.Data.DataColumn
        
        Private columnT23 As Global.System.Data.DataColumn
        
        Private columnT24 As Global.System.Data.DataColumn
        
        Private columnT25 As Global.System.Data.DataColumn
        
        Private columnT26 As Global.System.Data.DataColumn
        
        Private columnT27 As Global.System.Data.DataColumn
        
        Private columnT28 As Global.System.Data.DataColumn
        
        Private columnT38 As Global.System.Data.DataColumn
        
        Private columnT37 As Global.System.Data.DataColumn
        
        Private columnT36 As Global.System.Data.DataColumn
        
        Private columnT35 As Global.System.Data.DataColumn
        
        Private columnT34 As Global.System.Data.DataColumn
        
        Private columnT33 As Global.System.Data.DataColumn
        
        Private columnT32 As Global.System.Data.DataColumn
        
        Private columnT31 As Global.System.Data.DataColumn
        
        Private columnT41 As Global.System.Data.DataColumn
        
        Private columnT42 As Global.System.Data.DataColumn
        
        Private columnT43 As Global.System.Data.DataColumn
        
        Private columnT44 As Global.System.Data.DataColumn
        
        Private columnT45 As Global.System.Data.DataColumn
        
        Private columnT46 As Global.System.Data.DataColumn
        
        Private columnT47 As Global.System.Data.DataColumn
        
        Private columnT48 As Global.System.Data.DataColumn
        
        Private columnBIRTHDATE As Global.System.Data.DataColumn
        
        Private columnT61 As Global.System.Data.DataColumn
        
        Private columnT62 As Global.System.Data.DataColumn
        
        Private columnT63 As Global.System.Data.DataColumn
        
        Private columnT64 As Global.System.Data.DataColumn
        
        Private columnT65 As Global.System.Data.DataColumn
        
        Private columnT71 As Global.System.Data.DataColumn
        
        Private columnT72 As Global.System.Data.DataColumn
        
        Private columnT73 As Global.System.Data.DataColumn
        
        Private columnT74 As Global.System.Data.DataColumn
        
        Private columnT75 As Global.System.Data.DataColumn
        
        Private columnT51 As Global.System.Data.DataColumn
        
        Private columnT52 As Global.System.Data.DataColumn
        
        Private columnT53 As Global.System.Data.DataColumn
        
        Private columnT54 As Global.System.Data.DataColumn
        
        Private columnT55 As Global.System.Data.DataColumn
        
        Private columnT81 As Global.System.Data.DataColumn
        
        Private columnT82 As Global.System.Data.DataColumn
        
        Private columnT83 As Global.System.Data.DataColumn
        
        Private columnT84 As Global.System.Data.DataColumn
        
        Private columnT85 As Global.System.Data.DataColumn
        
        Private columnC11 As Global.System.Data.DataColumn
        
        Private columnC12 As Global.System.Data.DataColumn
        
        Private columnC13 As Global.System.Data.DataColumn
        
        Private columnC14 As Global.System.Data.DataColumn
        
        Private columnC15 As Global.System.Data.DataColumn
        
        Private columnC16 As Global.System.Data.DataColumn
        
        Private columnC17 As Global.System.Data.DataColumn
        
        Private columnC18 As Global.System.Data.DataColumn
        
        Private columnC21 As Global.System.Data.DataColumn
        
        Private columnC22 As Global.System.Data.DataColumn
        
        Private columnC23 As Global.System.Data.DataColumn
        
        Private columnC24 As Global.System.Data.DataColumn
        
        Private columnC25 As Global.System.Data.DataColumn
        
        Private columnC26 As Global.System.Data.DataColumn
        
        Private columnC27 As Global.System.Data.DataColumn
        
        Private columnC28 As Global.System.Data.DataColumn
        
        Private columnC31 As Global.System.Data.DataColumn
        
        Private columnC32 As Global.System.Data.DataColumn
        
        Private columnC33 As Global.System.Data.DataColumn
        
        Private columnC34 As Global.System.Data.DataColumn
        
        Private columnC35 As Global.System.Data.DataColumn
        
        Private columnC36 As Global.System.Data.DataColumn
        
        Private columnC37 As Global.System.Data.DataColumn
        
        Private columnC38 As Global.System.Data.DataColumn
        
        Private columnC41 As Global.System.Data.DataColumn
        
        Private columnC42 As Global.System.Data.DataColumn
        
        Private columnC43 As Global.System.Data.DataColumn
        
        Private columnC44 As Global.System.Data.DataColumn
        
        Private columnC45 As Global.System.Data.DataColumn
        
        Private columnC46 As Global.System.Data.DataColumn
        
        Private columnC47 As Global.System.Data.DataColumn
        
        Private columnC48 As Global.System.Data.DataColumn
        
        Private columnPATIENT_CATEGORY As Global.System.Data.DataColumn
        
        Private columnMOBILE As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PATIENT_CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATIENT_CATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MOBILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOBILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As depatRow
            Get
                Return CType(Me.Rows(index),depatRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event depatRowChanging As depatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event depatRowChanged As depatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event depatRowDeleting As depatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event depatRowDeleted As depatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AdddepatRow(ByVal row As depatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AdddepatRow( _
                    ByVal FAMILYNO As Short,  _
                    ByVal SRNO As Short,  _
                    ByVal _DATE As Date,  _
                    ByVal NAME As String,  _
                    ByVal AGE As Short,  _
                    ByVal SEX As String,  _
                    ByVal OCCUPATION As String,  _
                    ByVal COMPLAINT As String,  _
                    ByVal HEALTH As String,  _
                    ByVal STAT As String,  _
                    ByVal DUE As Double,  _
                    ByVal PAID As Double,  _
                    ByVal ASA As String,  _
                    ByVal RECALL As Date,  _
                    ByVal RXPLAN As String,  _
                    ByVal MEMO As String,  _
                    ByVal LVISIT As Date,  _
                    ByVal REFERRED_BY As String,  _
                    ByVal F As Short,  _
                    ByVal S As Short,  _
                    ByVal O As Short,  _
                    ByVal I As Short,  _
                    ByVal X As Short,  _
                    ByVal T18 As String,  _
                    ByVal T17 As String,  _
                    ByVal T16 As String,  _
                    ByVal T15 As String,  _
                    ByVal T14 As String,  _
                    ByVal T13 As String,  _
                    ByVal T12 As String,  _
                    ByVal T11 As String,  _
                    ByVal T21 As String,  _
                    ByVal T22 As String,  _
                    ByVal T23 As String,  _
                    ByVal T24 As String,  _
                    ByVal T25 As String,  _
                    ByVal T26 As String,  _
                    ByVal T27 As String,  _
                    ByVal T28 As String,  _
                    ByVal T38 As String,  _
                    ByVal T37 As String,  _
                    ByVal T36 As String,  _
                    ByVal T35 As String,  _
                    ByVal T34 As String,  _
                    ByVal T33 As String,  _
                    ByVal T32 As String,  _
                    ByVal T31 As String,  _
                    ByVal T41 As String,  _
                    ByVal T42 As String,  _
                    ByVal T43 As String,  _
                    ByVal T44 As String,  _
                    ByVal T45 As String,  _
                    ByVal T46 As String,  _
                    ByVal T47 As String,  _
                    ByVal T48 As String,  _
                    ByVal BIRTHDATE As Date,  _
                    ByVal T61 As String,  _
                    ByVal T62 As String,  _
                    ByVal T63 As String,  _
                    ByVal T64 As String,  _
                    ByVal T65 As String,  _
                    ByVal T71 As String,  _
                    ByVal T72 As String,  _
                    ByVal T73 As String,  _
                    ByVal T74 As String,  _
                    ByVal T75 As String,  _
                    ByVal T51 As String,  _
                    ByVal T52 As String,  _
                    ByVal T53 As String,  _
                    ByVal T54 As String,  _
                    ByVal T55 As String,  _
                    ByVal T81 As String,  _
                    ByVal T82 As String,  _
                    ByVal T83 As String,  _
                    ByVal T84 As String,  _
                    ByVal T85 As String,  _
                    ByVal C11 As String,  _
                    ByVal C12 As String,  _
                    ByVal C13 As String,  _
                    ByVal C14 As String,  _
                    ByVal C15 As String,  _
                    ByVal C16 As String,  _
                    ByVal C17 As String,  _
                    ByVal C18 As String,  _
                    ByVal C21 As String,  _
                    ByVal C22 As String,  _
                    ByVal C23 As String,  _
                    ByVal C24 As String,  _
                    ByVal C25 As String,  _
                    ByVal C26 As String,  _
                    ByVal C27 As String,  _
                    ByVal C28 As String,  _
                    ByVal C31 As String,  _
                    ByVal C32 As String,  _
                    ByVal C33 As String,  _
                    ByVal C34 As String,  _
                    ByVal C35 As String,  _
                    ByVal C36 As String,  _
                    ByVal C37 As String,  _
                    ByVal C38 As String,  _
                    ByVal C41 As String,  _
                    ByVal C42 As String,  _
                    ByVal C43 As String,  _
                    ByVal C44 As String,  _
                    ByVal C45 As String,  _
                    ByVal C46 As String,  _
                    ByVal C47 As String,  _
                    ByVal C48 As String,  _
                    ByVal PATIENT_CATEGORY As String,  _
                    ByVal MOBILE As String,  _
                    ByVal EMAIL As String) As depatRow
            Dim rowdepatRow As depatRow = CType(Me.NewRow,depatRow)
            Dim columnValuesArray() As Object = New Object() {FAMILYNO, SRNO, _DATE, NAME, AGE, SEX, OCCUPATION, COMPLAINT, HEALTH, STAT, DUE, PAID, ASA, RECALL, RXPLAN, MEMO, LVISIT, REFERRED_BY, F, S, O, I, X, T18, T17, T16, T15, T14, T13, T12, T11, T21, T22, T23, T24, T25, T26, T27, T28, T38, T37, T36, T35, T34, T33, T32, T31, T41, T42, T43, T44, T45, T46, T47, T48, BIRTHDATE, T61, T62, T63, T64, T65, T71, T72, T73, T74, T75, T51, T52, T53, T54, T55, T81, T82, T83, T84, T85, C11, C12, C13, C14, C15, C16, C17, C18, C21, C22, C23, C24, C25, C26, C27, C28, C31, C32, C33, C34, C35, C36, C37, C38, C41, C42, C43, C44, C45, C46, C47, C48, PATIENT_CATEGORY, MOBILE, EMAIL, Nothing}
            rowdepatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdepatRow)
            Return rowdepatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As depatRow
            Return CType(Me.Rows.Find(New Object() {ID}),depatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As depatDataTable = CType(MyBase.Clone,depatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New depatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFAMILYNO = MyBase.Columns("FAMILYNO")
            Me.columnSRNO = MyBase.Columns("SRNO")
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnAGE = MyBase.Columns("AGE")
            Me.columnSEX = MyBase.Columns("SEX")
            Me.columnOCCUPATION = MyBase.Columns("OCCUPATION")
            Me.columnCOMPLAINT = MyBase.Columns("COMPLAINT")
            Me.columnHEALTH = MyBase.Columns("HEALTH")
            Me.columnSTAT = MyBase.Columns("STAT")
            Me.columnDUE = MyBase.Columns("DUE")
            Me.columnPAID = MyBase.Columns("PAID")
            Me.columnASA = MyBase.Columns("ASA")
            Me.columnRECALL = MyBase.Columns("RECALL")
            Me.columnRXPLAN = MyBase.Columns("RXPLAN")
            Me.columnMEMO = MyBase.Columns("MEMO")
            Me.columnLVISIT = MyBase.Columns("LVISIT")
            Me.columnREFERRED_BY = MyBase.Columns("REFERRED BY")
            Me.columnF = MyBase.Columns("F")
            Me._columnS = MyBase.Columns("S")
            Me.columnO = MyBase.Columns("O")
            Me.columnI = MyBase.Columns("I")
            Me.columnX = MyBase.Columns("X")
            Me.columnT18 = MyBase.Columns("T18")
            Me.columnT17 = MyBase.Columns("T17")
            Me.columnT16 = MyBase.Columns("T16")
            Me.columnT15 = MyBase.Columns("T15")
            Me.columnT14 = MyBase.Columns("T14")
            Me.columnT13 = MyBase.Columns("T13")
            Me.columnT12 = MyBase.Columns("T12")
            Me.columnT11 = MyBase.Columns("T11")
            Me.columnT21 = MyBase.Columns("T21")
            Me.columnT22 = MyBase.Columns("T22")
            Me.columnT23 = MyBase.Columns("T23")
            Me.columnT24 = MyBase.Columns("T24")
            Me.columnT25 = MyBase.Columns("T25")
            Me.columnT26 = MyBase.Columns("T26")
            Me.columnT27 = MyBase.Columns("T27")
            Me.columnT28 = MyBase.Columns("T28")
            Me.columnT38 = MyBase.Columns("T38")
            Me.columnT37 = MyBase.Columns("T37")
            Me.columnT36 = MyBase.Columns("T36")
            Me.columnT35 = MyBase.Columns("T35")
            Me.columnT34 = MyBase.Columns("T34")
            Me.columnT33 = MyBase.Columns("T33")
            Me.columnT32 = MyBase.Columns("T32")
            Me.columnT31 = MyBase.Columns("T31")
            Me.columnT41 = MyBase.Columns("T41")
            Me.columnT42 = MyBase.Columns("T42")
            Me.columnT43 = MyBase.Columns("T43")
            Me.columnT44 = MyBase.Columns("T44")
            Me.columnT45 = MyBase.Columns("T45")
            Me.columnT46 = MyBase.Columns("T46")
            Me.columnT47 = MyBase.Columns("T47")
            Me.columnT48 = MyBase.Columns("T48")
            Me.columnBIRTHDATE = MyBase.Columns("BIRTHDATE")
            Me.columnT61 = MyBase.Columns("T61")
            Me.columnT62 = MyBase.Columns("T62")
            Me.columnT63 = MyBase.Columns("T63")
            Me.columnT64 = MyBase.Columns("T64")
            Me.columnT65 = MyBase.Columns("T65")
            Me.columnT71 = MyBase.Columns("T71")
            Me.columnT72 = MyBase.Columns("T72")
            Me.columnT73 = MyBase.Columns("T73")
            Me.columnT74 = MyBase.Columns("T74")
            Me.columnT75 = MyBase.Columns("T75")
            Me.columnT51 = MyBase.Columns("T51")
            Me.columnT52 = MyBase.Columns("T52")
            Me.columnT53 = MyBase.Columns("T53")
            Me.columnT54 = MyBase.Columns("T54")
            Me.columnT55 = MyBase.Columns("T55")
            Me.columnT81 = MyBase.Columns("T81")
            Me.columnT82 = MyBase.Columns("T82")
            Me.columnT83 = MyBase.Columns("T83")
            Me.columnT84 = MyBase.Columns("T84")
            Me.columnT85 = MyBase.Columns("T85")
            Me.columnC11 = MyBase.Columns("C11")
            Me.columnC12 = MyBase.Columns("C12")
            Me.columnC13 = MyBase.Columns("C13")
            Me.columnC14 = MyBase.Columns("C14")
            Me.columnC15 = MyBase.Columns("C15")
            Me.columnC16 = MyBase.Columns("C16")
            Me.columnC17 = MyBase.Columns("C17")
            Me.columnC18 = MyBase.Columns("C18")
            Me.columnC21 = MyBase.Columns("C21")
            Me.columnC22 = MyBase.Columns("C22")
            Me.columnC23 = MyBase.Columns("C23")
            Me.columnC24 = MyBase.Columns("C24")
            Me.columnC25 = MyBase.Columns("C25")
            Me.columnC26 = MyBase.Columns("C26")
            Me.columnC27 = MyBase.Columns("C27")
            Me.columnC28 = MyBase.Columns("C28")
            Me.columnC31 = MyBase.Columns("C31")
            Me.columnC32 = MyBase.Columns("C32")
            Me.columnC33 = MyBase.Columns("C33")
            Me.columnC34 = MyBase.Columns("C34")
            Me.columnC35 = MyBase.Columns("C35")
            Me.columnC36 = MyBase.Columns("C36")
            Me.columnC37 = MyBase.Columns("C37")
            Me.columnC38 = MyBase.Columns("C38")
            Me.columnC41 = MyBase.Columns("C41")
            Me.columnC42 = MyBase.Columns("C42")
            Me.columnC43 = MyBase.Columns("C43")
            Me.columnC44 = MyBase.Columns("C44")
            Me.columnC45 = MyBase.Columns("C45")
            Me.columnC46 = MyBase.Columns("C46")
            Me.columnC47 = MyBase.Columns("C47")
            Me.columnC48 = MyBase.Columns("C48")
            Me.columnPATIENT_CATEGORY = MyBase.Columns("PATIENT CATEGORY")
            Me.columnMOBILE = MyBase.Columns("MOBILE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
    End Class
    
End Class
