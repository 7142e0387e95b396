<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class importdata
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(importdata))
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.DfamilyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DfamilyTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dfamilyTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter()
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.DworkTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DentalRecordsDataSet = New WindowsApplication1.DentalRecordsDataSet()
        Me.DefamilyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DefamilyTableAdapter = New WindowsApplication1.DentalRecordsDataSetTableAdapters.defamilyTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.DentalRecordsDataSetTableAdapters.TableAdapterManager()
        Me.DepatTableAdapter = New WindowsApplication1.DentalRecordsDataSetTableAdapters.depatTableAdapter()
        Me.DeworkTableAdapter = New WindowsApplication1.DentalRecordsDataSetTableAdapters.deworkTableAdapter()
        Me.DepatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DesystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DesystemTableAdapter = New WindowsApplication1.DentalRecordsDataSetTableAdapters.desystemTableAdapter()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button9 = New System.Windows.Forms.Button()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfamilyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DentalRecordsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefamilyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(1, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(624, 43)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Import Previous Version Data"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(21, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(590, 85)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(67, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 74)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "Family Database"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(30, 152)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(565, 20)
        Me.TextBox1.TabIndex = 63
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(30, 187)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(565, 20)
        Me.TextBox2.TabIndex = 64
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(200, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 74)
        Me.Button3.TabIndex = 65
        Me.Button3.Text = "Patient Database"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(325, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(101, 74)
        Me.Button4.TabIndex = 66
        Me.Button4.Text = "Work Done Database"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(452, 240)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(101, 74)
        Me.Button6.TabIndex = 67
        Me.Button6.Text = "Masters Database"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DfamilyBindingSource
        '
        Me.DfamilyBindingSource.DataMember = "dfamily"
        Me.DfamilyBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DfamilyTableAdapter
        '
        Me.DfamilyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.chartTableAdapter = Nothing
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Me.DfamilyTableAdapter
        Me.TableAdapterManager.dmasterTableAdapter = Me.DmasterTableAdapter
        Me.TableAdapterManager.dpatientTableAdapter = Me.DpatientTableAdapter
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
        'DmasterTableAdapter
        '
        Me.DmasterTableAdapter.ClearBeforeFill = True
        '
        'DpatientTableAdapter
        '
        Me.DpatientTableAdapter.ClearBeforeFill = True
        '
        'DworkTableAdapter
        '
        Me.DworkTableAdapter.ClearBeforeFill = True
        '
        'DpatientBindingSource
        '
        Me.DpatientBindingSource.DataMember = "dpatient"
        Me.DpatientBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DworkBindingSource
        '
        Me.DworkBindingSource.DataMember = "dwork"
        Me.DworkBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DmasterBindingSource
        '
        Me.DmasterBindingSource.DataMember = "dmaster"
        Me.DmasterBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DentalRecordsDataSet
        '
        Me.DentalRecordsDataSet.DataSetName = "DentalRecordsDataSet"
        Me.DentalRecordsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DefamilyBindingSource
        '
        Me.DefamilyBindingSource.DataMember = "defamily"
        Me.DefamilyBindingSource.DataSource = Me.DentalRecordsDataSet
        '
        'DefamilyTableAdapter
        '
        Me.DefamilyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.deAccountsTableAdapter = Nothing
        Me.TableAdapterManager1.deAppoinTableAdapter = Nothing
        Me.TableAdapterManager1.deBillsTableAdapter = Nothing
        Me.TableAdapterManager1.deDentalExamTableAdapter = Nothing
        Me.TableAdapterManager1.deExpensesTableAdapter = Nothing
        Me.TableAdapterManager1.defamilyTableAdapter = Me.DefamilyTableAdapter
        Me.TableAdapterManager1.deimagesTableAdapter = Nothing
        Me.TableAdapterManager1.deLabWorkTableAdapter = Nothing
        Me.TableAdapterManager1.depatTableAdapter = Me.DepatTableAdapter
        Me.TableAdapterManager1.deReceiptsTableAdapter = Nothing
        Me.TableAdapterManager1.deRemindersTableAdapter = Nothing
        Me.TableAdapterManager1.deRxPlanTableAdapter = Nothing
        Me.TableAdapterManager1.desystemTableAdapter = Nothing
        Me.TableAdapterManager1.deTrialTableAdapter = Nothing
        Me.TableAdapterManager1.deworkTableAdapter = Me.DeworkTableAdapter
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.DentalRecordsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DepatTableAdapter
        '
        Me.DepatTableAdapter.ClearBeforeFill = True
        '
        'DeworkTableAdapter
        '
        Me.DeworkTableAdapter.ClearBeforeFill = True
        '
        'DepatBindingSource
        '
        Me.DepatBindingSource.DataMember = "depat"
        Me.DepatBindingSource.DataSource = Me.DentalRecordsDataSet
        '
        'DeworkBindingSource
        '
        Me.DeworkBindingSource.DataMember = "dework"
        Me.DeworkBindingSource.DataSource = Me.DentalRecordsDataSet
        '
        'DesystemBindingSource
        '
        Me.DesystemBindingSource.DataMember = "desystem"
        Me.DesystemBindingSource.DataSource = Me.DentalRecordsDataSet
        '
        'DesystemTableAdapter
        '
        Me.DesystemTableAdapter.ClearBeforeFill = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(121, 334)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(101, 74)
        Me.Button7.TabIndex = 68
        Me.Button7.Text = "Delete Blank Family Records"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(253, 334)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(101, 74)
        Me.Button8.TabIndex = 69
        Me.Button8.Text = "Delete Blank Patient Records"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(395, 342)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(158, 59)
        Me.Button9.TabIndex = 70
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'importdata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 420)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Name = "importdata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import Previous Version Data"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfamilyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DentalRecordsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefamilyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DfamilyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DfamilyTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dfamilyTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DworkTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter
    Friend WithEvents DworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DentalRecordsDataSet As WindowsApplication1.DentalRecordsDataSet
    Friend WithEvents DefamilyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DefamilyTableAdapter As WindowsApplication1.DentalRecordsDataSetTableAdapters.defamilyTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.DentalRecordsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DepatTableAdapter As WindowsApplication1.DentalRecordsDataSetTableAdapters.depatTableAdapter
    Friend WithEvents DepatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeworkTableAdapter As WindowsApplication1.DentalRecordsDataSetTableAdapters.deworkTableAdapter
    Friend WithEvents DeworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesystemTableAdapter As WindowsApplication1.DentalRecordsDataSetTableAdapters.desystemTableAdapter
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
