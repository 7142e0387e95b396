Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class depatRow
        Inherits Global.System.Data.DataRow
        
        Private tabledepat As depatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T13() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T13' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T12() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T12' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T11() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T11' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T21() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T21' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T22() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T22' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T23() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T23' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T24() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T24' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T25() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T25' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T26() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T26' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T27() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T27' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T28() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T28' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T38() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T38' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T37() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T37' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T36() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T36' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T35() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T35' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T34() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T34' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T33() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T33' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T32() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T32' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T31() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T31' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T41() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T41' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T42() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T42' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T43() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T43' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T44() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T44' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T45() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T45' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T46() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T46' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T47() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T47' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T48() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T48' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BIRTHDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledepat.BIRTHDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRTHDATE' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.BIRTHDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T61() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T61Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T61' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T62() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T62Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T62' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T63() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T63Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T63' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T64() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T64Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T64' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T65() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T65' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T71() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T71Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T71' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T71Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T72() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T72Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T72' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T72Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T73() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T73Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T73' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T73Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T74() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T74Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T74' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T74Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T75() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T75Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T75' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T51() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T51' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T52() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T52' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property T53() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepat.T53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T53' in table 'depat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepat.T53Column) = value
            End Set
        End Property
        
    End Class
    
End Class
