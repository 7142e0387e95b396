Option Strict Off
Option Explicit On

Partial Public Class dentalrecords2012DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnalysis As AnalysisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property xseriesy3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnalysis.xseriesy3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xseriesy3' in table 'Analysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysis.xseriesy3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property xseriesy4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnalysis.xseriesy4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xseriesy4' in table 'Analysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysis.xseriesy4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysis.Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name1' in table 'Analysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysis.Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysis.Name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name2' in table 'Analysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysis.Name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysis.name3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name3' in table 'Analysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysis.name3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysis.name4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name4' in table 'Analysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysis.name4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isxseriesy1Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.xseriesy1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setxseriesy1Null()
            Me(Me.tableAnalysis.xseriesy1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isxseriesy2Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.xseriesy2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setxseriesy2Null()
            Me(Me.tableAnalysis.xseriesy2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isxseriesy3Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.xseriesy3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setxseriesy3Null()
            Me(Me.tableAnalysis.xseriesy3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isxseriesy4Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.xseriesy4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setxseriesy4Null()
            Me(Me.tableAnalysis.xseriesy4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsName1Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.Name1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetName1Null()
            Me(Me.tableAnalysis.Name1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsName2Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.Name2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetName2Null()
            Me(Me.tableAnalysis.Name2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isname3Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.name3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setname3Null()
            Me(Me.tableAnalysis.name3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isname4Null() As Boolean
            Return Me.IsNull(Me.tableAnalysis.name4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setname4Null()
            Me(Me.tableAnalysis.name4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SMSdataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSMSdata As SMSdataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMSdata = CType(Me.Table,SMSdataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSMSdata.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSMSdata.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Username() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Username' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ginfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.ginfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ginfo' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.ginfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.vdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vdate' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.vdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property balance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.balanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property baldate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.baldateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'baldate' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.baldateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clinicname() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.clinicnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clinicname' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.clinicnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.caddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'caddress' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.caddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ccity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.ccityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ccity' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.ccityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cpin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.cpinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.cpinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iseries() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.iseriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iseries' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.iseriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.inumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inumber' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.inumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rnumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.rnumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rnumber' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.rnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itopmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.itopmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itopmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.itopmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ileftmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.ileftmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ileftmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.ileftmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rtopmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.rtopmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rtopmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.rtopmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rleftmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.rleftmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rleftmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.rleftmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reptopmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.reptopmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reptopmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.reptopmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repleftmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.repleftmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repleftmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.repleftmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rxtopmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.rxtopmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxtopmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.rxtopmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rxleftmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.rxleftmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxleftmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.rxleftmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lntopmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.lntopmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lntopmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.lntopmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lnleftmargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.lnleftmarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lnleftmargin' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.lnleftmarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property semail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.semailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'semail' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.semailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susername() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSdata.susernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susername' in table 'SMSdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSdata.susernameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
