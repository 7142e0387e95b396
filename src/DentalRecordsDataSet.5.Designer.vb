Option Strict Off
Option Explicit On

Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class depatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T54() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T54' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T55() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T55' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T81() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T81Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T81' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T81Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T82() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T82Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T82' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T82Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T83() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T83Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T83' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T83Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T84() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T84Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T84' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T84Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T85() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T85Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T85' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T85Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C12' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C14() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C14' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C15() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C15' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C16() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C16' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C17() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C17' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C18() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C18' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C21() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C21' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C22() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C22' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C23() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C23' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C24() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C24' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C25() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C25' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C26() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C26' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C27() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C27' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C28() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C28' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C31() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C31' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C32() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C32' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C33() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C33' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C34() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C34' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C35() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C35' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C36() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C36' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C37() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C37' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C38() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C38' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C41() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C41' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C42() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C42' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C43() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C43' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C44() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C44' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C45() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C45' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C46() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C46' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C47() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C47' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C48() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.C48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C48' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.C48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PATIENT_CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.PATIENT_CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PATIENT CATEGORY' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.PATIENT_CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MOBILE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.MOBILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBILE' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.MOBILEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
