<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class trplan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(trplan))
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.TrplanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrplanTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.trplanTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.TrplanBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TrplanBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PnumberTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SMSdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSdataTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter()
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.PnameTextBox = New System.Windows.Forms.TextBox()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrplanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrplanBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrplanBindingNavigator.SuspendLayout()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(4, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(935, 43)
        Me.Button5.TabIndex = 62
        Me.Button5.Text = "Treatment Plan Panel"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TrplanBindingSource
        '
        Me.TrplanBindingSource.DataMember = "trplan"
        Me.TrplanBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'TrplanTableAdapter
        '
        Me.TrplanTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.chartTableAdapter = Nothing
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Nothing
        Me.TableAdapterManager.dmasterTableAdapter = Nothing
        Me.TableAdapterManager.dpatientTableAdapter = Nothing
        Me.TableAdapterManager.dworkTableAdapter = Nothing
        Me.TableAdapterManager.inventoryTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.labmasterTableAdapter = Nothing
        Me.TableAdapterManager.LabworkTableAdapter = Nothing
        Me.TableAdapterManager.medicalhelpTableAdapter = Nothing
        Me.TableAdapterManager.rxtypesTableAdapter = Nothing
        Me.TableAdapterManager.SMSdataTableAdapter = Nothing
        Me.TableAdapterManager.trplanTableAdapter = Me.TrplanTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TrplanBindingNavigator
        '
        Me.TrplanBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TrplanBindingNavigator.BindingSource = Me.TrplanBindingSource
        Me.TrplanBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TrplanBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TrplanBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TrplanBindingNavigatorSaveItem})
        Me.TrplanBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TrplanBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TrplanBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TrplanBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TrplanBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TrplanBindingNavigator.Name = "TrplanBindingNavigator"
        Me.TrplanBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TrplanBindingNavigator.Size = New System.Drawing.Size(959, 25)
        Me.TrplanBindingNavigator.TabIndex = 63
        Me.TrplanBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TrplanBindingNavigatorSaveItem
        '
        Me.TrplanBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TrplanBindingNavigatorSaveItem.Image = CType(resources.GetObject("TrplanBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TrplanBindingNavigatorSaveItem.Name = "TrplanBindingNavigatorSaveItem"
        Me.TrplanBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TrplanBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.DpatientBindingSource
        Me.ListBox1.DisplayMember = "pname"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(4, 127)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(223, 381)
        Me.ListBox1.TabIndex = 65
        Me.ListBox1.ValueMember = "ID"
        '
        'DpatientBindingSource
        '
        Me.DpatientBindingSource.DataMember = "dpatient"
        Me.DpatientBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(4, 101)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(223, 20)
        Me.TextBox1.TabIndex = 66
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 25)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Select Patient"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(233, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 23)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrplanBindingSource, "tdate", True))
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrplanBindingSource, "tdate", True))
        Me.DateTimePicker1.Location = New System.Drawing.Point(280, 98)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(136, 20)
        Me.DateTimePicker1.TabIndex = 72
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AcceptsTab = True
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrplanBindingSource, "plan", True))
        Me.RichTextBox1.Location = New System.Drawing.Point(236, 127)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(703, 315)
        Me.RichTextBox1.TabIndex = 73
        Me.RichTextBox1.Text = ""
        '
        'PnumberTextBox
        '
        Me.PnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrplanBindingSource, "pnumber", True))
        Me.PnumberTextBox.Enabled = False
        Me.PnumberTextBox.Location = New System.Drawing.Point(839, 5)
        Me.PnumberTextBox.Name = "PnumberTextBox"
        Me.PnumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PnumberTextBox.TabIndex = 74
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(236, 448)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 60)
        Me.Button1.TabIndex = 75
        Me.Button1.Text = "Print Treatment Plan"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'SMSdataBindingSource
        '
        Me.SMSdataBindingSource.DataMember = "SMSdata"
        Me.SMSdataBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'SMSdataTableAdapter
        '
        Me.SMSdataTableAdapter.ClearBeforeFill = True
        '
        'DpatientTableAdapter
        '
        Me.DpatientTableAdapter.ClearBeforeFill = True
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(733, 5)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 76
        '
        'PnameTextBox
        '
        Me.PnameTextBox.BackColor = System.Drawing.Color.LightGreen
        Me.PnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "pname", True))
        Me.PnameTextBox.Enabled = False
        Me.PnameTextBox.Location = New System.Drawing.Point(236, 74)
        Me.PnameTextBox.Name = "PnameTextBox"
        Me.PnameTextBox.Size = New System.Drawing.Size(703, 20)
        Me.PnameTextBox.TabIndex = 77
        '
        'trplan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 528)
        Me.Controls.Add(Me.PnameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PnumberTextBox)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TrplanBindingNavigator)
        Me.Controls.Add(Me.Button5)
        Me.Name = "trplan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Treatment Plan"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrplanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrplanBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrplanBindingNavigator.ResumeLayout(False)
        Me.TrplanBindingNavigator.PerformLayout()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents TrplanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrplanTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.trplanTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TrplanBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TrplanBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents SMSdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSdataTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PnameTextBox As System.Windows.Forms.TextBox
End Class
