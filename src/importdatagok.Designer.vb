<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class importdatagok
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
        Dim SRNOLabel As System.Windows.Forms.Label
        Dim IdLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim PnumberLabel As System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.DworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DworkTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DentalRecordsDataSet = New WindowsApplication1.DentalRecordsDataSet()
        Me.DepatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepatTableAdapter = New WindowsApplication1.DentalRecordsDataSetTableAdapters.depatTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.DentalRecordsDataSetTableAdapters.TableAdapterManager()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SRNOTextBox = New System.Windows.Forms.TextBox()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PnumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        SRNOLabel = New System.Windows.Forms.Label()
        IdLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        PnumberLabel = New System.Windows.Forms.Label()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DentalRecordsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SRNOLabel
        '
        SRNOLabel.AutoSize = True
        SRNOLabel.Location = New System.Drawing.Point(900, 162)
        SRNOLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SRNOLabel.Name = "SRNOLabel"
        SRNOLabel.Size = New System.Drawing.Size(59, 20)
        SRNOLabel.TabIndex = 63
        SRNOLabel.Text = "SRNO:"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(915, 222)
        IdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(27, 20)
        IdLabel.TabIndex = 64
        IdLabel.Text = "Id:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(878, 277)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 20)
        Label1.TabIndex = 67
        Label1.Text = "Mpid "
        '
        'PnumberLabel
        '
        PnumberLabel.AutoSize = True
        PnumberLabel.Location = New System.Drawing.Point(68, 225)
        PnumberLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PnumberLabel.Name = "PnumberLabel"
        PnumberLabel.Size = New System.Drawing.Size(76, 20)
        PnumberLabel.TabIndex = 68
        PnumberLabel.Text = "pnumber:"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(62, 18)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(654, 66)
        Me.Button5.TabIndex = 61
        Me.Button5.Text = "Rectify Work Done Dat"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(62, 297)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(246, 78)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "Process Records"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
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
        'DentalRecordsDataSet
        '
        Me.DentalRecordsDataSet.DataSetName = "DentalRecordsDataSet"
        Me.DentalRecordsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DepatBindingSource
        '
        Me.DepatBindingSource.DataMember = "depat"
        Me.DepatBindingSource.DataSource = Me.DentalRecordsDataSet
        '
        'DepatTableAdapter
        '
        Me.DepatTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.deAccountsTableAdapter = Nothing
        Me.TableAdapterManager1.deAppoinTableAdapter = Nothing
        Me.TableAdapterManager1.deBillsTableAdapter = Nothing
        Me.TableAdapterManager1.deDentalExamTableAdapter = Nothing
        Me.TableAdapterManager1.deExpensesTableAdapter = Nothing
        Me.TableAdapterManager1.defamilyTableAdapter = Nothing
        Me.TableAdapterManager1.deimagesTableAdapter = Nothing
        Me.TableAdapterManager1.deLabWorkTableAdapter = Nothing
        Me.TableAdapterManager1.depatTableAdapter = Me.DepatTableAdapter
        Me.TableAdapterManager1.deReceiptsTableAdapter = Nothing
        Me.TableAdapterManager1.deRemindersTableAdapter = Nothing
        Me.TableAdapterManager1.deRxPlanTableAdapter = Nothing
        Me.TableAdapterManager1.desystemTableAdapter = Nothing
        Me.TableAdapterManager1.deTrialTableAdapter = Nothing
        Me.TableAdapterManager1.deworkTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.DentalRecordsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(62, 148)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(652, 26)
        Me.TextBox1.TabIndex = 63
        '
        'SRNOTextBox
        '
        Me.SRNOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DepatBindingSource, "SRNO", True))
        Me.SRNOTextBox.Location = New System.Drawing.Point(970, 157)
        Me.SRNOTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SRNOTextBox.Name = "SRNOTextBox"
        Me.SRNOTextBox.Size = New System.Drawing.Size(148, 26)
        Me.SRNOTextBox.TabIndex = 64
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DepatBindingSource, "Id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(970, 217)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(148, 26)
        Me.IdTextBox.TabIndex = 65
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(970, 272)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(148, 26)
        Me.TextBox2.TabIndex = 66
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(970, 343)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(148, 26)
        Me.TextBox3.TabIndex = 68
        '
        'PnumberTextBox
        '
        Me.PnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DworkBindingSource, "pnumber", True))
        Me.PnumberTextBox.Location = New System.Drawing.Point(153, 220)
        Me.PnumberTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PnumberTextBox.Name = "PnumberTextBox"
        Me.PnumberTextBox.Size = New System.Drawing.Size(148, 26)
        Me.PnumberTextBox.TabIndex = 69
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(513, 217)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 35)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Should display 6"
        '
        'importdatagok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1167, 688)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(PnumberLabel)
        Me.Controls.Add(Me.PnumberTextBox)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(SRNOLabel)
        Me.Controls.Add(Me.SRNOTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "importdatagok"
        Me.Text = "importdatagok"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DentalRecordsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DworkTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DentalRecordsDataSet As WindowsApplication1.DentalRecordsDataSet
    Friend WithEvents DepatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepatTableAdapter As WindowsApplication1.DentalRecordsDataSetTableAdapters.depatTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.DentalRecordsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SRNOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
