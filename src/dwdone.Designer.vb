<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dwdone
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
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.DworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DworkTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter()
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter()
        Me.RxtypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RxtypesTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.rxtypesTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DenapptDataSet = New WindowsApplication1.denapptDataSet()
        Me.OpnameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpnameTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.PnameTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.WdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WorkdoneTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ProductTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DueTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PaidTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PeriodsTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UnitsTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CBTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DworkDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RxtypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DworkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DpatientBindingSource
        '
        Me.DpatientBindingSource.DataMember = "dpatient"
        Me.DpatientBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DpatientTableAdapter
        '
        Me.DpatientTableAdapter.ClearBeforeFill = True
        '
        'DworkBindingSource
        '
        Me.DworkBindingSource.DataMember = "dwork"
        Me.DworkBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DworkTableAdapter
        '
        Me.DworkTableAdapter.ClearBeforeFill = True
        '
        'DmasterBindingSource
        '
        Me.DmasterBindingSource.DataMember = "dmaster"
        Me.DmasterBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DmasterTableAdapter
        '
        Me.DmasterTableAdapter.ClearBeforeFill = True
        '
        'RxtypesBindingSource
        '
        Me.RxtypesBindingSource.DataMember = "rxtypes"
        Me.RxtypesBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'RxtypesTableAdapter
        '
        Me.RxtypesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.chartTableAdapter = Nothing
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Nothing
        Me.TableAdapterManager.dmasterTableAdapter = Nothing
        Me.TableAdapterManager.dpatientTableAdapter = Nothing
        Me.TableAdapterManager.dworkTableAdapter = Me.DworkTableAdapter
        Me.TableAdapterManager.inventoryTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.labmasterTableAdapter = Nothing
        Me.TableAdapterManager.LabworkTableAdapter = Nothing
        Me.TableAdapterManager.medicalhelpTableAdapter = Nothing
        Me.TableAdapterManager.rxtypesTableAdapter = Nothing
        Me.TableAdapterManager.SMSdataTableAdapter = Nothing
        Me.TableAdapterManager.trplanTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DenapptDataSet
        '
        Me.DenapptDataSet.DataSetName = "denapptDataSet"
        Me.DenapptDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpnameBindingSource
        '
        Me.OpnameBindingSource.DataMember = "opname"
        Me.OpnameBindingSource.DataSource = Me.DenapptDataSet
        '
        'OpnameTableAdapter
        '
        Me.OpnameTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Search Patient"
        Me.Label1.Name = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 30)
        Me.TextBox1.Size = New System.Drawing.Size(220, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Name = "TextBox1"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(12, 56)
        Me.ListBox1.Size = New System.Drawing.Size(220, 290)
        Me.ListBox1.TabIndex = 2
        Me.ListBox1.DataSource = Me.DpatientBindingSource
        Me.ListBox1.DisplayMember = "pname"
        Me.ListBox1.ValueMember = "ID"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(250, 12)
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Patient"
        Me.Label2.Name = "Label2"
        '
        'IDTextBox
        '
        Me.IDTextBox.Location = New System.Drawing.Point(250, 30)
        Me.IDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IDTextBox.TabIndex = 4
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Name = "IDTextBox"
        '
        'PnameTextBox
        '
        Me.PnameTextBox.Location = New System.Drawing.Point(316, 30)
        Me.PnameTextBox.Size = New System.Drawing.Size(280, 20)
        Me.PnameTextBox.TabIndex = 5
        Me.PnameTextBox.ReadOnly = True
        Me.PnameTextBox.Name = "PnameTextBox"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(250, 65)
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Date"
        Me.Label3.Name = "Label3"
        '
        'WdateDateTimePicker
        '
        Me.WdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DworkBindingSource, "wdate", True))
        Me.WdateDateTimePicker.Location = New System.Drawing.Point(340, 62)
        Me.WdateDateTimePicker.Size = New System.Drawing.Size(256, 20)
        Me.WdateDateTimePicker.TabIndex = 7
        Me.WdateDateTimePicker.Name = "WdateDateTimePicker"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(250, 93)
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Work Type"
        Me.Label4.Name = "Label4"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "wtype", True))
        Me.ComboBox1.Location = New System.Drawing.Point(340, 90)
        Me.ComboBox1.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.DataSource = Me.DmasterBindingSource
        Me.ComboBox1.DisplayMember = "mname"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(250, 121)
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Doctor"
        Me.Label5.Name = "Label5"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "operator", True))
        Me.ComboBox3.Location = New System.Drawing.Point(340, 118)
        Me.ComboBox3.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox3.TabIndex = 11
        Me.ComboBox3.DataSource = Me.OpnameBindingSource
        Me.ComboBox3.DisplayMember = "opname"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(250, 149)
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Work Done"
        Me.Label6.Name = "Label6"
        '
        'WorkdoneTextBox
        '
        Me.WorkdoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "workdone", True))
        Me.WorkdoneTextBox.Location = New System.Drawing.Point(340, 146)
        Me.WorkdoneTextBox.Size = New System.Drawing.Size(256, 40)
        Me.WorkdoneTextBox.TabIndex = 13
        Me.WorkdoneTextBox.Multiline = True
        Me.WorkdoneTextBox.Name = "WorkdoneTextBox"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(250, 197)
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Production"
        Me.Label7.Name = "Label7"
        '
        'ProductTextBox
        '
        Me.ProductTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "product", True))
        Me.ProductTextBox.Location = New System.Drawing.Point(340, 194)
        Me.ProductTextBox.Size = New System.Drawing.Size(256, 20)
        Me.ProductTextBox.TabIndex = 15
        Me.ProductTextBox.Name = "ProductTextBox"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(250, 225)
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Due"
        Me.Label8.Name = "Label8"
        '
        'DueTextBox
        '
        Me.DueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "due", True))
        Me.DueTextBox.Location = New System.Drawing.Point(340, 222)
        Me.DueTextBox.Size = New System.Drawing.Size(256, 20)
        Me.DueTextBox.TabIndex = 17
        Me.DueTextBox.Name = "DueTextBox"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(250, 253)
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Paid"
        Me.Label9.Name = "Label9"
        '
        'PaidTextBox
        '
        Me.PaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "paid", True))
        Me.PaidTextBox.Location = New System.Drawing.Point(340, 250)
        Me.PaidTextBox.Size = New System.Drawing.Size(256, 20)
        Me.PaidTextBox.TabIndex = 19
        Me.PaidTextBox.Name = "PaidTextBox"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(250, 281)
        Me.Label11.Size = New System.Drawing.Size(80, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Periods"
        Me.Label11.Name = "Label11"
        '
        'PeriodsTextBox
        '
        Me.PeriodsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "periods", True))
        Me.PeriodsTextBox.Location = New System.Drawing.Point(340, 278)
        Me.PeriodsTextBox.Size = New System.Drawing.Size(256, 20)
        Me.PeriodsTextBox.TabIndex = 21
        Me.PeriodsTextBox.Name = "PeriodsTextBox"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(250, 309)
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Units"
        Me.Label12.Name = "Label12"
        '
        'UnitsTextBox
        '
        Me.UnitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "units", True))
        Me.UnitsTextBox.Location = New System.Drawing.Point(340, 306)
        Me.UnitsTextBox.Size = New System.Drawing.Size(256, 20)
        Me.UnitsTextBox.TabIndex = 23
        Me.UnitsTextBox.Name = "UnitsTextBox"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(250, 337)
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.AutoSize = True
        Me.Label13.Text = "CB"
        Me.Label13.Name = "Label13"
        '
        'CBTextBox
        '
        Me.CBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "CB", True))
        Me.CBTextBox.Location = New System.Drawing.Point(340, 334)
        Me.CBTextBox.Size = New System.Drawing.Size(256, 20)
        Me.CBTextBox.TabIndex = 25
        Me.CBTextBox.Name = "CBTextBox"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(250, 365)
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Rx"
        Me.Label14.Name = "Label14"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "rxname", True))
        Me.ComboBox2.Location = New System.Drawing.Point(340, 362)
        Me.ComboBox2.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox2.TabIndex = 27
        Me.ComboBox2.DataSource = Me.RxtypesBindingSource
        Me.ComboBox2.DisplayMember = "rxname"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label10
        '
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RxtypesBindingSource, "rxdescription", True))
        Me.Label10.Location = New System.Drawing.Point(340, 390)
        Me.Label10.Size = New System.Drawing.Size(256, 40)
        Me.Label10.TabIndex = 28
        Me.Label10.Name = "Label10"
        '
        'DworkDataGridView
        '
        Me.DworkDataGridView.Location = New System.Drawing.Point(12, 420)
        Me.DworkDataGridView.Size = New System.Drawing.Size(876, 130)
        Me.DworkDataGridView.TabIndex = 29
        Me.DworkDataGridView.DataSource = Me.DworkBindingSource
        Me.DworkDataGridView.ReadOnly = True
        Me.DworkDataGridView.AllowUserToAddRows = False
        Me.DworkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DworkDataGridView.Name = "DworkDataGridView"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(620, 30)
        Me.Button1.Size = New System.Drawing.Size(150, 34)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "ADD WORK"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(620, 74)
        Me.Button2.Size = New System.Drawing.Size(150, 34)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "SAVE"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(620, 118)
        Me.Button3.Size = New System.Drawing.Size(150, 34)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "DELETE"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(620, 162)
        Me.Button4.Size = New System.Drawing.Size(150, 34)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "DENTAL CHART"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(620, 206)
        Me.Button5.Size = New System.Drawing.Size(150, 34)
        Me.Button5.TabIndex = 34
        Me.Button5.Text = "TREATMENT PLAN"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Name = "Button5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(620, 250)
        Me.Button6.Size = New System.Drawing.Size(150, 34)
        Me.Button6.TabIndex = 35
        Me.Button6.Text = "PRINT RX"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Name = "Button6"
        '
        'dwdone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DworkDataGridView)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CBTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.UnitsTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PeriodsTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PaidTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DueTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ProductTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.WorkdoneTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.WdateDateTimePicker)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PnameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "dwdone"
        Me.Text = "Work Done"
        CType(Me.DworkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RxtypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents DworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DworkTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
    Friend WithEvents RxtypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RxtypesTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.rxtypesTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DenapptDataSet As WindowsApplication1.denapptDataSet
    Friend WithEvents OpnameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpnameTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WorkdoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ProductTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PaidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PeriodsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UnitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DworkDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
