Option Strict Off
Option Explicit On

Namespace DentalRecordsDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner,"& _ 
        " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
        " PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _deAccountsTableAdapter As deAccountsTableAdapter
        
        Private _deAppoinTableAdapter As deAppoinTableAdapter
        
        Private _deBillsTableAdapter As deBillsTableAdapter
        
        Private _deDentalExamTableAdapter As deDentalExamTableAdapter
        
        Private _deExpensesTableAdapter As deExpensesTableAdapter
        
        Private _defamilyTableAdapter As defamilyTableAdapter
        
        Private _deimagesTableAdapter As deimagesTableAdapter
        
        Private _deLabWorkTableAdapter As deLabWorkTableAdapter
        
        Private _deReceiptsTableAdapter As deReceiptsTableAdapter
        
        Private _deRemindersTableAdapter As deRemindersTableAdapter
        
        Private _deRxPlanTableAdapter As deRxPlanTableAdapter
        
        Private _desystemTableAdapter As desystemTableAdapter
        
        Private _deTrialTableAdapter As deTrialTableAdapter
        
        Private _deworkTableAdapter As deworkTableAdapter
        
        Private _depatTableAdapter As depatTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deAccountsTableAdapter() As deAccountsTableAdapter
            Get
                Return Me._deAccountsTableAdapter
            End Get
            Set
                Me._deAccountsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deAppoinTableAdapter() As deAppoinTableAdapter
            Get
                Return Me._deAppoinTableAdapter
            End Get
            Set
                Me._deAppoinTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deBillsTableAdapter() As deBillsTableAdapter
            Get
                Return Me._deBillsTableAdapter
            End Get
            Set
                Me._deBillsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deDentalExamTableAdapter() As deDentalExamTableAdapter
            Get
                Return Me._deDentalExamTableAdapter
            End Get
            Set
                Me._deDentalExamTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deExpensesTableAdapter() As deExpensesTableAdapter
            Get
                Return Me._deExpensesTableAdapter
            End Get
            Set
                Me._deExpensesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property defamilyTableAdapter() As defamilyTableAdapter
            Get
                Return Me._defamilyTableAdapter
            End Get
            Set
                Me._defamilyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deimagesTableAdapter() As deimagesTableAdapter
            Get
                Return Me._deimagesTableAdapter
            End Get
            Set
                Me._deimagesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deLabWorkTableAdapter() As deLabWorkTableAdapter
            Get
                Return Me._deLabWorkTableAdapter
            End Get
            Set
                Me._deLabWorkTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deReceiptsTableAdapter() As deReceiptsTableAdapter
            Get
                Return Me._deReceiptsTableAdapter
            End Get
            Set
                Me._deReceiptsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deRemindersTableAdapter() As deRemindersTableAdapter
            Get
                Return Me._deRemindersTableAdapter
            End Get
            Set
                Me._deRemindersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deRxPlanTableAdapter() As deRxPlanTableAdapter
            Get
                Return Me._deRxPlanTableAdapter
            End Get
            Set
                Me._deRxPlanTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property desystemTableAdapter() As desystemTableAdapter
            Get
                Return Me._desystemTableAdapter
            End Get
            Set
                Me._desystemTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deTrialTableAdapter() As deTrialTableAdapter
            Get
                Return Me._deTrialTableAdapter
            End Get
            Set
                Me._deTrialTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property deworkTableAdapter() As deworkTableAdapter
            Get
                Return Me._deworkTableAdapter
            End Get
            Set
                Me._deworkTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral,"& _ 
            " PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property depatTableAdapter() As depatTableAdapter
            Get
                Return Me._depatTableAdapter
            End Get
            Set
                Me._depatTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
    ' No form fills these tables; the manager only needs their adapter types, and the designers set them to Nothing.
    Partial Public Class deAccountsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deAppoinTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deBillsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deDentalExamTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deExpensesTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deimagesTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deLabWorkTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deReceiptsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deRemindersTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deRxPlanTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class deTrialTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
