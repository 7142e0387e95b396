<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class labwork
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
        Me.LabworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabworkTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.LabworkTableAdapter()
        Me.LabmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.labmasterTableAdapter()
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter()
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
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WdescTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PhaseTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LabworkDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabworkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LabworkBindingSource
        '
        Me.LabworkBindingSource.DataMember = "Labwork"
        Me.LabworkBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'LabworkTableAdapter
        '
        Me.LabworkTableAdapter.ClearBeforeFill = True
        '
        'LabmasterBindingSource
        '
        Me.LabmasterBindingSource.DataMember = "labmaster"
        Me.LabmasterBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'LabmasterTableAdapter
        '
        Me.LabmasterTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.chartTableAdapter = Nothing
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Nothing
        Me.TableAdapterManager.dmasterTableAdapter = Nothing
        Me.TableAdapterManager.dpatientTableAdapter = Nothing
        Me.TableAdapterManager.dworkTableAdapter = Nothing
        Me.TableAdapterManager.inventoryTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.labmasterTableAdapter = Nothing
        Me.TableAdapterManager.LabworkTableAdapter = Me.LabworkTableAdapter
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
        Me.Label3.Text = "Date Sent"
        Me.Label3.Name = "Label3"
        '
        'WdateDateTimePicker
        '
        Me.WdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabworkBindingSource, "wdate", True))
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
        Me.Label4.Text = "Laboratory"
        Me.Label4.Name = "Label4"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabworkBindingSource, "lname", True))
        Me.ComboBox1.Location = New System.Drawing.Point(340, 90)
        Me.ComboBox1.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.DataSource = Me.LabmasterBindingSource
        Me.ComboBox1.DisplayMember = "lname"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(250, 121)
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Lab Work Type"
        Me.Label5.Name = "Label5"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabworkBindingSource, "lwtype", True))
        Me.ComboBox2.Location = New System.Drawing.Point(340, 118)
        Me.ComboBox2.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox2.TabIndex = 11
        Me.ComboBox2.DataSource = Me.DmasterBindingSource
        Me.ComboBox2.DisplayMember = "mname"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(250, 149)
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Description"
        Me.Label6.Name = "Label6"
        '
        'WdescTextBox
        '
        Me.WdescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabworkBindingSource, "wdesc", True))
        Me.WdescTextBox.Location = New System.Drawing.Point(340, 146)
        Me.WdescTextBox.Size = New System.Drawing.Size(256, 40)
        Me.WdescTextBox.TabIndex = 13
        Me.WdescTextBox.Multiline = True
        Me.WdescTextBox.Name = "WdescTextBox"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(250, 197)
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Doctor"
        Me.Label7.Name = "Label7"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabworkBindingSource, "operator", True))
        Me.ComboBox3.Location = New System.Drawing.Point(340, 194)
        Me.ComboBox3.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox3.TabIndex = 15
        Me.ComboBox3.DataSource = Me.OpnameBindingSource
        Me.ComboBox3.DisplayMember = "opname"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(250, 225)
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Phase"
        Me.Label8.Name = "Label8"
        '
        'PhaseTextBox
        '
        Me.PhaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabworkBindingSource, "phase", True))
        Me.PhaseTextBox.Location = New System.Drawing.Point(340, 222)
        Me.PhaseTextBox.Size = New System.Drawing.Size(256, 20)
        Me.PhaseTextBox.TabIndex = 17
        Me.PhaseTextBox.Name = "PhaseTextBox"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(250, 253)
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Status"
        Me.Label9.Name = "Label9"
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabworkBindingSource, "status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(340, 250)
        Me.StatusTextBox.Size = New System.Drawing.Size(256, 20)
        Me.StatusTextBox.TabIndex = 19
        Me.StatusTextBox.Name = "StatusTextBox"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(250, 281)
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Date Due"
        Me.Label10.Name = "Label10"
        '
        'CdateDateTimePicker
        '
        Me.CdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LabworkBindingSource, "cdate", True))
        Me.CdateDateTimePicker.Location = New System.Drawing.Point(340, 278)
        Me.CdateDateTimePicker.Size = New System.Drawing.Size(256, 20)
        Me.CdateDateTimePicker.TabIndex = 21
        Me.CdateDateTimePicker.Name = "CdateDateTimePicker"
        '
        'LabworkDataGridView
        '
        Me.LabworkDataGridView.Location = New System.Drawing.Point(12, 380)
        Me.LabworkDataGridView.Size = New System.Drawing.Size(876, 170)
        Me.LabworkDataGridView.TabIndex = 22
        Me.LabworkDataGridView.DataSource = Me.LabworkBindingSource
        Me.LabworkDataGridView.ReadOnly = True
        Me.LabworkDataGridView.AllowUserToAddRows = False
        Me.LabworkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LabworkDataGridView.Name = "LabworkDataGridView"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(620, 30)
        Me.Button1.Size = New System.Drawing.Size(150, 34)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "ADD LAB JOB"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(620, 74)
        Me.Button2.Size = New System.Drawing.Size(150, 34)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "SAVE"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(620, 118)
        Me.Button3.Size = New System.Drawing.Size(150, 34)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "LABORATORIES"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(620, 162)
        Me.Button4.Size = New System.Drawing.Size(150, 34)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "PENDING LAB JOBS"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        '
        'labwork
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabworkDataGridView)
        Me.Controls.Add(Me.CdateDateTimePicker)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PhaseTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.WdescTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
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
        Me.Name = "labwork"
        Me.Text = "Laboratory Work"
        CType(Me.LabworkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents LabworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabworkTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.LabworkTableAdapter
    Friend WithEvents LabmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.labmasterTableAdapter
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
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
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WdescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PhaseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabworkDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
