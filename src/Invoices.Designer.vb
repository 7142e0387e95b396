<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Invoices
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
        Dim InumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Invoices))
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.InvoiceTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter()
        Me.InvoiceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.InvoiceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.PnumberTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.InumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Ihead01TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead02TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead03TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead04TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead05TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead06TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead07TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead08TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead09TextBox = New System.Windows.Forms.TextBox()
        Me.Ihead10TextBox = New System.Windows.Forms.TextBox()
        Me.Unit01TextBox = New System.Windows.Forms.TextBox()
        Me.Unit02TextBox = New System.Windows.Forms.TextBox()
        Me.Unit03TextBox = New System.Windows.Forms.TextBox()
        Me.Unit04TextBox = New System.Windows.Forms.TextBox()
        Me.Unit05TextBox = New System.Windows.Forms.TextBox()
        Me.Unit06TextBox = New System.Windows.Forms.TextBox()
        Me.Unit07TextBox = New System.Windows.Forms.TextBox()
        Me.Unit08TextBox = New System.Windows.Forms.TextBox()
        Me.Unit09TextBox = New System.Windows.Forms.TextBox()
        Me.Unit10TextBox = New System.Windows.Forms.TextBox()
        Me.Amt01TextBox = New System.Windows.Forms.TextBox()
        Me.Amt02TextBox = New System.Windows.Forms.TextBox()
        Me.Amt03TextBox = New System.Windows.Forms.TextBox()
        Me.Amt04TextBox = New System.Windows.Forms.TextBox()
        Me.Amt05TextBox = New System.Windows.Forms.TextBox()
        Me.Amt06TextBox = New System.Windows.Forms.TextBox()
        Me.Amt07TextBox = New System.Windows.Forms.TextBox()
        Me.Amt08TextBox = New System.Windows.Forms.TextBox()
        Me.Amt09TextBox = New System.Windows.Forms.TextBox()
        Me.Amt10TextBox = New System.Windows.Forms.TextBox()
        Me.DetailsTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox1 = New System.Windows.Forms.TextBox()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSdataTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter()
        Me.IDTextBox2 = New System.Windows.Forms.TextBox()
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        InumberLabel = New System.Windows.Forms.Label()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoiceBindingNavigator.SuspendLayout()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InumberLabel
        '
        InumberLabel.AutoSize = True
        InumberLabel.Location = New System.Drawing.Point(286, 82)
        InumberLabel.Name = "InumberLabel"
        InumberLabel.Size = New System.Drawing.Size(59, 13)
        InumberLabel.TabIndex = 64
        InumberLabel.Text = "Invoice No"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(0, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(836, 43)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Invoices and  Receipts"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.chartTableAdapter = Nothing
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Nothing
        Me.TableAdapterManager.dmasterTableAdapter = Me.DmasterTableAdapter
        Me.TableAdapterManager.dpatientTableAdapter = Nothing
        Me.TableAdapterManager.dworkTableAdapter = Nothing
        Me.TableAdapterManager.inventoryTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManager.labmasterTableAdapter = Nothing
        Me.TableAdapterManager.LabworkTableAdapter = Nothing
        Me.TableAdapterManager.medicalhelpTableAdapter = Nothing
        Me.TableAdapterManager.rxtypesTableAdapter = Nothing
        Me.TableAdapterManager.SMSdataTableAdapter = Nothing
        Me.TableAdapterManager.trplanTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DmasterTableAdapter
        '
        Me.DmasterTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBindingNavigator
        '
        Me.InvoiceBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.InvoiceBindingNavigator.BindingSource = Me.InvoiceBindingSource
        Me.InvoiceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.InvoiceBindingNavigator.DeleteItem = Nothing
        Me.InvoiceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.InvoiceBindingNavigatorSaveItem})
        Me.InvoiceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InvoiceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.InvoiceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.InvoiceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.InvoiceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.InvoiceBindingNavigator.Name = "InvoiceBindingNavigator"
        Me.InvoiceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.InvoiceBindingNavigator.Size = New System.Drawing.Size(859, 25)
        Me.InvoiceBindingNavigator.TabIndex = 61
        Me.InvoiceBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'InvoiceBindingNavigatorSaveItem
        '
        Me.InvoiceBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InvoiceBindingNavigatorSaveItem.Enabled = False
        Me.InvoiceBindingNavigatorSaveItem.Image = CType(resources.GetObject("InvoiceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.InvoiceBindingNavigatorSaveItem.Name = "InvoiceBindingNavigatorSaveItem"
        Me.InvoiceBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.InvoiceBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(763, 5)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(41, 20)
        Me.IDTextBox.TabIndex = 62
        '
        'PnumberTextBox
        '
        Me.PnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "pnumber", True))
        Me.PnumberTextBox.Enabled = False
        Me.PnumberTextBox.Location = New System.Drawing.Point(703, 5)
        Me.PnumberTextBox.Name = "PnumberTextBox"
        Me.PnumberTextBox.Size = New System.Drawing.Size(40, 20)
        Me.PnumberTextBox.TabIndex = 63
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoiceBindingSource, "idate", True))
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 82)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(132, 20)
        Me.DateTimePicker1.TabIndex = 2
        '
        'InumberTextBox
        '
        Me.InumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "inumber", True))
        Me.InumberTextBox.Enabled = False
        Me.InumberTextBox.Location = New System.Drawing.Point(286, 98)
        Me.InumberTextBox.MaxLength = 15
        Me.InumberTextBox.Name = "InumberTextBox"
        Me.InumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InumberTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(286, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(550, 23)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Bill Head                                                                        " & _
            "                  Units     Amount"
        '
        'Ihead01TextBox
        '
        Me.Ihead01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead01", True))
        Me.Ihead01TextBox.Enabled = False
        Me.Ihead01TextBox.Location = New System.Drawing.Point(286, 209)
        Me.Ihead01TextBox.Name = "Ihead01TextBox"
        Me.Ihead01TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead01TextBox.TabIndex = 3
        '
        'Ihead02TextBox
        '
        Me.Ihead02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead02", True))
        Me.Ihead02TextBox.Enabled = False
        Me.Ihead02TextBox.Location = New System.Drawing.Point(286, 235)
        Me.Ihead02TextBox.Name = "Ihead02TextBox"
        Me.Ihead02TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead02TextBox.TabIndex = 6
        '
        'Ihead03TextBox
        '
        Me.Ihead03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead03", True))
        Me.Ihead03TextBox.Enabled = False
        Me.Ihead03TextBox.Location = New System.Drawing.Point(286, 258)
        Me.Ihead03TextBox.Name = "Ihead03TextBox"
        Me.Ihead03TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead03TextBox.TabIndex = 9
        '
        'Ihead04TextBox
        '
        Me.Ihead04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead04", True))
        Me.Ihead04TextBox.Enabled = False
        Me.Ihead04TextBox.Location = New System.Drawing.Point(286, 283)
        Me.Ihead04TextBox.Name = "Ihead04TextBox"
        Me.Ihead04TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead04TextBox.TabIndex = 12
        '
        'Ihead05TextBox
        '
        Me.Ihead05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead05", True))
        Me.Ihead05TextBox.Enabled = False
        Me.Ihead05TextBox.Location = New System.Drawing.Point(286, 308)
        Me.Ihead05TextBox.Name = "Ihead05TextBox"
        Me.Ihead05TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead05TextBox.TabIndex = 15
        '
        'Ihead06TextBox
        '
        Me.Ihead06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead06", True))
        Me.Ihead06TextBox.Enabled = False
        Me.Ihead06TextBox.Location = New System.Drawing.Point(286, 334)
        Me.Ihead06TextBox.Name = "Ihead06TextBox"
        Me.Ihead06TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead06TextBox.TabIndex = 18
        '
        'Ihead07TextBox
        '
        Me.Ihead07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead07", True))
        Me.Ihead07TextBox.Enabled = False
        Me.Ihead07TextBox.Location = New System.Drawing.Point(286, 362)
        Me.Ihead07TextBox.Name = "Ihead07TextBox"
        Me.Ihead07TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead07TextBox.TabIndex = 21
        '
        'Ihead08TextBox
        '
        Me.Ihead08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead08", True))
        Me.Ihead08TextBox.Enabled = False
        Me.Ihead08TextBox.Location = New System.Drawing.Point(286, 391)
        Me.Ihead08TextBox.Name = "Ihead08TextBox"
        Me.Ihead08TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead08TextBox.TabIndex = 24
        '
        'Ihead09TextBox
        '
        Me.Ihead09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead09", True))
        Me.Ihead09TextBox.Enabled = False
        Me.Ihead09TextBox.Location = New System.Drawing.Point(286, 422)
        Me.Ihead09TextBox.Name = "Ihead09TextBox"
        Me.Ihead09TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead09TextBox.TabIndex = 27
        '
        'Ihead10TextBox
        '
        Me.Ihead10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "ihead10", True))
        Me.Ihead10TextBox.Enabled = False
        Me.Ihead10TextBox.Location = New System.Drawing.Point(286, 448)
        Me.Ihead10TextBox.Name = "Ihead10TextBox"
        Me.Ihead10TextBox.Size = New System.Drawing.Size(415, 20)
        Me.Ihead10TextBox.TabIndex = 30
        '
        'Unit01TextBox
        '
        Me.Unit01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit01", True))
        Me.Unit01TextBox.Enabled = False
        Me.Unit01TextBox.Location = New System.Drawing.Point(713, 206)
        Me.Unit01TextBox.Name = "Unit01TextBox"
        Me.Unit01TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit01TextBox.TabIndex = 4
        '
        'Unit02TextBox
        '
        Me.Unit02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit02", True))
        Me.Unit02TextBox.Enabled = False
        Me.Unit02TextBox.Location = New System.Drawing.Point(713, 232)
        Me.Unit02TextBox.Name = "Unit02TextBox"
        Me.Unit02TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit02TextBox.TabIndex = 7
        '
        'Unit03TextBox
        '
        Me.Unit03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit03", True))
        Me.Unit03TextBox.Enabled = False
        Me.Unit03TextBox.Location = New System.Drawing.Point(713, 258)
        Me.Unit03TextBox.Name = "Unit03TextBox"
        Me.Unit03TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit03TextBox.TabIndex = 10
        '
        'Unit04TextBox
        '
        Me.Unit04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit04", True))
        Me.Unit04TextBox.Enabled = False
        Me.Unit04TextBox.Location = New System.Drawing.Point(713, 284)
        Me.Unit04TextBox.Name = "Unit04TextBox"
        Me.Unit04TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit04TextBox.TabIndex = 13
        '
        'Unit05TextBox
        '
        Me.Unit05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit05", True))
        Me.Unit05TextBox.Enabled = False
        Me.Unit05TextBox.Location = New System.Drawing.Point(713, 310)
        Me.Unit05TextBox.Name = "Unit05TextBox"
        Me.Unit05TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit05TextBox.TabIndex = 16
        '
        'Unit06TextBox
        '
        Me.Unit06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit06", True))
        Me.Unit06TextBox.Enabled = False
        Me.Unit06TextBox.Location = New System.Drawing.Point(713, 336)
        Me.Unit06TextBox.Name = "Unit06TextBox"
        Me.Unit06TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit06TextBox.TabIndex = 19
        '
        'Unit07TextBox
        '
        Me.Unit07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit07", True))
        Me.Unit07TextBox.Enabled = False
        Me.Unit07TextBox.Location = New System.Drawing.Point(713, 362)
        Me.Unit07TextBox.Name = "Unit07TextBox"
        Me.Unit07TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit07TextBox.TabIndex = 22
        '
        'Unit08TextBox
        '
        Me.Unit08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit08", True))
        Me.Unit08TextBox.Enabled = False
        Me.Unit08TextBox.Location = New System.Drawing.Point(713, 388)
        Me.Unit08TextBox.Name = "Unit08TextBox"
        Me.Unit08TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit08TextBox.TabIndex = 25
        '
        'Unit09TextBox
        '
        Me.Unit09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit09", True))
        Me.Unit09TextBox.Enabled = False
        Me.Unit09TextBox.Location = New System.Drawing.Point(713, 414)
        Me.Unit09TextBox.Name = "Unit09TextBox"
        Me.Unit09TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit09TextBox.TabIndex = 28
        '
        'Unit10TextBox
        '
        Me.Unit10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "unit10", True))
        Me.Unit10TextBox.Enabled = False
        Me.Unit10TextBox.Location = New System.Drawing.Point(713, 440)
        Me.Unit10TextBox.Name = "Unit10TextBox"
        Me.Unit10TextBox.Size = New System.Drawing.Size(44, 20)
        Me.Unit10TextBox.TabIndex = 31
        '
        'Amt01TextBox
        '
        Me.Amt01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt01", True))
        Me.Amt01TextBox.Enabled = False
        Me.Amt01TextBox.Location = New System.Drawing.Point(763, 206)
        Me.Amt01TextBox.Name = "Amt01TextBox"
        Me.Amt01TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt01TextBox.TabIndex = 5
        '
        'Amt02TextBox
        '
        Me.Amt02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt02", True))
        Me.Amt02TextBox.Enabled = False
        Me.Amt02TextBox.Location = New System.Drawing.Point(763, 232)
        Me.Amt02TextBox.Name = "Amt02TextBox"
        Me.Amt02TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt02TextBox.TabIndex = 8
        '
        'Amt03TextBox
        '
        Me.Amt03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt03", True))
        Me.Amt03TextBox.Enabled = False
        Me.Amt03TextBox.Location = New System.Drawing.Point(763, 258)
        Me.Amt03TextBox.Name = "Amt03TextBox"
        Me.Amt03TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt03TextBox.TabIndex = 11
        '
        'Amt04TextBox
        '
        Me.Amt04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt04", True))
        Me.Amt04TextBox.Enabled = False
        Me.Amt04TextBox.Location = New System.Drawing.Point(763, 284)
        Me.Amt04TextBox.Name = "Amt04TextBox"
        Me.Amt04TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt04TextBox.TabIndex = 14
        '
        'Amt05TextBox
        '
        Me.Amt05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt05", True))
        Me.Amt05TextBox.Enabled = False
        Me.Amt05TextBox.Location = New System.Drawing.Point(763, 310)
        Me.Amt05TextBox.Name = "Amt05TextBox"
        Me.Amt05TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt05TextBox.TabIndex = 17
        '
        'Amt06TextBox
        '
        Me.Amt06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt06", True))
        Me.Amt06TextBox.Enabled = False
        Me.Amt06TextBox.Location = New System.Drawing.Point(763, 336)
        Me.Amt06TextBox.Name = "Amt06TextBox"
        Me.Amt06TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt06TextBox.TabIndex = 20
        '
        'Amt07TextBox
        '
        Me.Amt07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt07", True))
        Me.Amt07TextBox.Enabled = False
        Me.Amt07TextBox.Location = New System.Drawing.Point(763, 362)
        Me.Amt07TextBox.Name = "Amt07TextBox"
        Me.Amt07TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt07TextBox.TabIndex = 23
        '
        'Amt08TextBox
        '
        Me.Amt08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt08", True))
        Me.Amt08TextBox.Enabled = False
        Me.Amt08TextBox.Location = New System.Drawing.Point(763, 388)
        Me.Amt08TextBox.Name = "Amt08TextBox"
        Me.Amt08TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt08TextBox.TabIndex = 26
        '
        'Amt09TextBox
        '
        Me.Amt09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt09", True))
        Me.Amt09TextBox.Enabled = False
        Me.Amt09TextBox.Location = New System.Drawing.Point(763, 414)
        Me.Amt09TextBox.Name = "Amt09TextBox"
        Me.Amt09TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt09TextBox.TabIndex = 29
        '
        'Amt10TextBox
        '
        Me.Amt10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "amt10", True))
        Me.Amt10TextBox.Enabled = False
        Me.Amt10TextBox.Location = New System.Drawing.Point(763, 440)
        Me.Amt10TextBox.Name = "Amt10TextBox"
        Me.Amt10TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Amt10TextBox.TabIndex = 32
        '
        'DetailsTextBox
        '
        Me.DetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "details", True))
        Me.DetailsTextBox.Enabled = False
        Me.DetailsTextBox.Location = New System.Drawing.Point(286, 474)
        Me.DetailsTextBox.Multiline = True
        Me.DetailsTextBox.Name = "DetailsTextBox"
        Me.DetailsTextBox.Size = New System.Drawing.Size(415, 73)
        Me.DetailsTextBox.TabIndex = 33
        '
        'IDTextBox1
        '
        Me.IDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "ID", True))
        Me.IDTextBox1.Enabled = False
        Me.IDTextBox1.Location = New System.Drawing.Point(657, 5)
        Me.IDTextBox1.Name = "IDTextBox1"
        Me.IDTextBox1.Size = New System.Drawing.Size(44, 20)
        Me.IDTextBox1.TabIndex = 98
        '
        'DpatientBindingSource
        '
        Me.DpatientBindingSource.DataMember = "dpatient"
        Me.DpatientBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.DpatientBindingSource
        Me.ListBox1.DisplayMember = "pname"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 169)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(216, 420)
        Me.ListBox1.TabIndex = 99
        Me.ListBox1.ValueMember = "ID"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.Location = New System.Drawing.Point(12, 143)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(216, 20)
        Me.TextBox1.TabIndex = 100
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Khaki
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(736, 524)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = " "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(283, 566)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(553, 23)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = " "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(218, 611)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 55)
        Me.Button3.TabIndex = 113
        Me.Button3.Text = "ADD INVOICE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(429, 611)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 55)
        Me.Button2.TabIndex = 112
        Me.Button2.Text = "EDIT INVOICE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(636, 611)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 55)
        Me.Button1.TabIndex = 111
        Me.Button1.Text = "SAVE INVOICE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(717, 77)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(119, 63)
        Me.Button6.TabIndex = 114
        Me.Button6.Text = "Print"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Orange
        Me.Button9.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(12, 611)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(200, 55)
        Me.Button9.TabIndex = 115
        Me.Button9.Text = "PRINT RECEIPT"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(286, 120)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(425, 20)
        Me.Button7.TabIndex = 116
        Me.Button7.Text = "Press Alt B for &Bill Heads"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.DataSource = Me.DmasterBindingSource
        Me.ListBox2.DisplayMember = "mname"
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(416, 195)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(327, 173)
        Me.ListBox2.TabIndex = 117
        Me.ListBox2.Visible = False
        '
        'DmasterBindingSource
        '
        Me.DmasterBindingSource.DataMember = "dmaster"
        Me.DmasterBindingSource.DataSource = Me.Dentalrecords2012DataSet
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
        'IDTextBox2
        '
        Me.IDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "ID", True))
        Me.IDTextBox2.Enabled = False
        Me.IDTextBox2.Location = New System.Drawing.Point(600, 5)
        Me.IDTextBox2.Name = "IDTextBox2"
        Me.IDTextBox2.Size = New System.Drawing.Size(51, 20)
        Me.IDTextBox2.TabIndex = 122
        '
        'DpatientTableAdapter
        '
        Me.DpatientTableAdapter.ClearBeforeFill = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightGreen
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "pname", True))
        Me.TextBox2.Location = New System.Drawing.Point(286, 143)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(550, 20)
        Me.TextBox2.TabIndex = 123
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'PrintDocument2
        '
        '
        'Invoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(859, 686)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.IDTextBox2)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.IDTextBox1)
        Me.Controls.Add(Me.DetailsTextBox)
        Me.Controls.Add(Me.Amt10TextBox)
        Me.Controls.Add(Me.Amt09TextBox)
        Me.Controls.Add(Me.Amt08TextBox)
        Me.Controls.Add(Me.Amt07TextBox)
        Me.Controls.Add(Me.Amt06TextBox)
        Me.Controls.Add(Me.Amt05TextBox)
        Me.Controls.Add(Me.Amt04TextBox)
        Me.Controls.Add(Me.Amt03TextBox)
        Me.Controls.Add(Me.Amt02TextBox)
        Me.Controls.Add(Me.Amt01TextBox)
        Me.Controls.Add(Me.Unit10TextBox)
        Me.Controls.Add(Me.Unit09TextBox)
        Me.Controls.Add(Me.Unit08TextBox)
        Me.Controls.Add(Me.Unit07TextBox)
        Me.Controls.Add(Me.Unit06TextBox)
        Me.Controls.Add(Me.Unit05TextBox)
        Me.Controls.Add(Me.Unit04TextBox)
        Me.Controls.Add(Me.Unit03TextBox)
        Me.Controls.Add(Me.Unit02TextBox)
        Me.Controls.Add(Me.Unit01TextBox)
        Me.Controls.Add(Me.Ihead10TextBox)
        Me.Controls.Add(Me.Ihead09TextBox)
        Me.Controls.Add(Me.Ihead08TextBox)
        Me.Controls.Add(Me.Ihead07TextBox)
        Me.Controls.Add(Me.Ihead06TextBox)
        Me.Controls.Add(Me.Ihead05TextBox)
        Me.Controls.Add(Me.Ihead04TextBox)
        Me.Controls.Add(Me.Ihead03TextBox)
        Me.Controls.Add(Me.Ihead02TextBox)
        Me.Controls.Add(Me.Ihead01TextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(InumberLabel)
        Me.Controls.Add(Me.InumberTextBox)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PnumberTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.InvoiceBindingNavigator)
        Me.Controls.Add(Me.Button5)
        Me.Name = "Invoices"
        Me.Text = "Invoices & Receipts"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoiceBindingNavigator.ResumeLayout(False)
        Me.InvoiceBindingNavigator.PerformLayout()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoiceBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents InvoiceBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents InumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ihead01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ihead10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Amt10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSdataTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter
    Friend WithEvents IDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
End Class
