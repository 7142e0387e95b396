Option Strict Off
Option Explicit On

Namespace dentalrecords2012DataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _AnalysisTableAdapter As AnalysisTableAdapter
        
        Private _chartTableAdapter As chartTableAdapter
        
        Private _ddigitalTableAdapter As ddigitalTableAdapter
        
        Private _dfamilyTableAdapter As dfamilyTableAdapter
        
        Private _dmasterTableAdapter As dmasterTableAdapter
        
        Private _dpatientTableAdapter As dpatientTableAdapter
        
        Private _dworkTableAdapter As dworkTableAdapter
        
        Private _inventoryTableAdapter As inventoryTableAdapter
        
        Private _InvoiceTableAdapter As InvoiceTableAdapter
        
        Private _labmasterTableAdapter As labmasterTableAdapter
        
        Private _LabworkTableAdapter As LabworkTableAdapter
        
        Private _medicalhelpTableAdapter As medicalhelpTableAdapter
        
        Private _rxtypesTableAdapter As rxtypesTableAdapter
        
        Private _SMSdataTableAdapter As SMSdataTableAdapter
        
        Private _trplanTableAdapter As trplanTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnalysisTableAdapter() As AnalysisTableAdapter
            Get
                Return Me._AnalysisTableAdapter
            End Get
            Set
                Me._AnalysisTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chartTableAdapter() As chartTableAdapter
            Get
                Return Me._chartTableAdapter
            End Get
            Set
                Me._chartTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ddigitalTableAdapter() As ddigitalTableAdapter
            Get
                Return Me._ddigitalTableAdapter
            End Get
            Set
                Me._ddigitalTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dfamilyTableAdapter() As dfamilyTableAdapter
            Get
                Return Me._dfamilyTableAdapter
            End Get
            Set
                Me._dfamilyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmasterTableAdapter() As dmasterTableAdapter
            Get
                Return Me._dmasterTableAdapter
            End Get
            Set
                Me._dmasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dpatientTableAdapter() As dpatientTableAdapter
            Get
                Return Me._dpatientTableAdapter
            End Get
            Set
                Me._dpatientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dworkTableAdapter() As dworkTableAdapter
            Get
                Return Me._dworkTableAdapter
            End Get
            Set
                Me._dworkTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inventoryTableAdapter() As inventoryTableAdapter
            Get
                Return Me._inventoryTableAdapter
            End Get
            Set
                Me._inventoryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceTableAdapter() As InvoiceTableAdapter
            Get
                Return Me._InvoiceTableAdapter
            End Get
            Set
                Me._InvoiceTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property labmasterTableAdapter() As labmasterTableAdapter
            Get
                Return Me._labmasterTableAdapter
            End Get
            Set
                Me._labmasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabworkTableAdapter() As LabworkTableAdapter
            Get
                Return Me._LabworkTableAdapter
            End Get
            Set
                Me._LabworkTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicalhelpTableAdapter() As medicalhelpTableAdapter
            Get
                Return Me._medicalhelpTableAdapter
            End Get
            Set
                Me._medicalhelpTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rxtypesTableAdapter() As rxtypesTableAdapter
            Get
                Return Me._rxtypesTableAdapter
            End Get
            Set
                Me._rxtypesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMSdataTableAdapter() As SMSdataTableAdapter
            Get
                Return Me._SMSdataTableAdapter
            End Get
            Set
                Me._SMSdataTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trplanTableAdapter() As trplanTableAdapter
            Get
                Return Me._trplanTableAdapter
            End Get
            Set
                Me._trplanTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._ddigitalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ddigitalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ddigitalTableAdapter.Connection
                End If
                If ((Not (Me._dfamilyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dfamilyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dfamilyTableAdapter.Connection
                End If
                If ((Not (Me._dmasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dmasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dmasterTableAdapter.Connection
                End If
                If ((Not (Me._dpatientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dpatientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dpatientTableAdapter.Connection
                End If
                If ((Not (Me._dworkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dworkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dworkTableAdapter.Connection
                End If
                If ((Not (Me._LabworkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._LabworkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._LabworkTableAdapter.Connection
                End If
                If ((Not (Me._rxtypesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rxtypesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rxtypesTableAdapter.Connection
                End If
                If ((Not (Me._trplanTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trplanTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trplanTableAdapter.Connection
                End If
                If ((Not (Me._AnalysisTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._AnalysisTableAdapter.Connection) Is Nothing)) Then
                    Return Me._AnalysisTableAdapter.Connection
                End If
                If ((Not (Me._SMSdataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._SMSdataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._SMSdataTableAdapter.Connection
                End If
                If ((Not (Me._InvoiceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._InvoiceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._InvoiceTableAdapter.Connection
                End If
                If ((Not (Me._medicalhelpTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._medicalhelpTableAdapter.Connection) Is Nothing)) Then
                    Return Me._medicalhelpTableAdapter.Connection
                End If
                If ((Not (Me._labmasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._labmasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._labmasterTableAdapter.Connection
                End If
                If ((Not (Me._inventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inventoryTableAdapter.Connection
                End If
                If ((Not (Me._chartTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chartTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chartTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '<summary>
        'Update rows of one state in every table that has an adapter.
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateRows(ByVal dataSet As dentalrecords2012DataSet, ByVal state As Global.System.Data.DataViewRowState) As Integer
            Dim result As Integer = 0
            If (Not (Me._ddigitalTableAdapter) Is Nothing) Then
                result = (result + Me._ddigitalTableAdapter.Update(dataSet.ddigital.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._dfamilyTableAdapter) Is Nothing) Then
                result = (result + Me._dfamilyTableAdapter.Update(dataSet.dfamily.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._dmasterTableAdapter) Is Nothing) Then
                result = (result + Me._dmasterTableAdapter.Update(dataSet.dmaster.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._dpatientTableAdapter) Is Nothing) Then
                result = (result + Me._dpatientTableAdapter.Update(dataSet.dpatient.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._dworkTableAdapter) Is Nothing) Then
                result = (result + Me._dworkTableAdapter.Update(dataSet.dwork.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._LabworkTableAdapter) Is Nothing) Then
                result = (result + Me._LabworkTableAdapter.Update(dataSet.Labwork.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._rxtypesTableAdapter) Is Nothing) Then
                result = (result + Me._rxtypesTableAdapter.Update(dataSet.rxtypes.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._trplanTableAdapter) Is Nothing) Then
                result = (result + Me._trplanTableAdapter.Update(dataSet.trplan.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._AnalysisTableAdapter) Is Nothing) Then
                result = (result + Me._AnalysisTableAdapter.Update(dataSet.Analysis.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._SMSdataTableAdapter) Is Nothing) Then
                result = (result + Me._SMSdataTableAdapter.Update(dataSet.SMSdata.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._InvoiceTableAdapter) Is Nothing) Then
                result = (result + Me._InvoiceTableAdapter.Update(dataSet.Invoice.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._medicalhelpTableAdapter) Is Nothing) Then
                result = (result + Me._medicalhelpTableAdapter.Update(dataSet.medicalhelp.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._labmasterTableAdapter) Is Nothing) Then
                result = (result + Me._labmasterTableAdapter.Update(dataSet.labmaster.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                result = (result + Me._inventoryTableAdapter.Update(dataSet.inventory.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._chartTableAdapter) Is Nothing) Then
                result = (result + Me._chartTableAdapter.Update(dataSet.chart.Select(Nothing, Nothing, state)))
            End If
            Return result
        End Function
        
        '<summary>
        'Update all changes to the dataset.
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As dentalrecords2012DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
            Else
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
            End If
            result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Deleted))
            Return result
        End Function
        
        '<summary>
        'Update Order Option
        '</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
