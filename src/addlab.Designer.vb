<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addlab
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
        Dim LnameLabel As System.Windows.Forms.Label
        Dim LaddressLabel As System.Windows.Forms.Label
        Dim LcityLabel As System.Windows.Forms.Label
        Dim LpinLabel As System.Windows.Forms.Label
        Dim LemailLabel As System.Windows.Forms.Label
        Dim Lphone1Label As System.Windows.Forms.Label
        Dim Lphone2Label As System.Windows.Forms.Label
        Dim LmobileLabel As System.Windows.Forms.Label
        Dim LcontactLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(addlab))
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.LabmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.labmasterTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.LabmasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LabmasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LnameTextBox = New System.Windows.Forms.TextBox()
        Me.LaddressTextBox = New System.Windows.Forms.TextBox()
        Me.LcityTextBox = New System.Windows.Forms.TextBox()
        Me.LpinTextBox = New System.Windows.Forms.TextBox()
        Me.LemailTextBox = New System.Windows.Forms.TextBox()
        Me.Lphone1TextBox = New System.Windows.Forms.TextBox()
        Me.Lphone2TextBox = New System.Windows.Forms.TextBox()
        Me.LmobileTextBox = New System.Windows.Forms.TextBox()
        Me.LcontactTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        LnameLabel = New System.Windows.Forms.Label()
        LaddressLabel = New System.Windows.Forms.Label()
        LcityLabel = New System.Windows.Forms.Label()
        LpinLabel = New System.Windows.Forms.Label()
        LemailLabel = New System.Windows.Forms.Label()
        Lphone1Label = New System.Windows.Forms.Label()
        Lphone2Label = New System.Windows.Forms.Label()
        LmobileLabel = New System.Windows.Forms.Label()
        LcontactLabel = New System.Windows.Forms.Label()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabmasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabmasterBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'LnameLabel
        '
        LnameLabel.AutoSize = True
        LnameLabel.Location = New System.Drawing.Point(5, 94)
        LnameLabel.Name = "LnameLabel"
        LnameLabel.Size = New System.Drawing.Size(35, 13)
        LnameLabel.TabIndex = 65
        LnameLabel.Text = "Name"
        '
        'LaddressLabel
        '
        LaddressLabel.AutoSize = True
        LaddressLabel.Location = New System.Drawing.Point(3, 120)
        LaddressLabel.Name = "LaddressLabel"
        LaddressLabel.Size = New System.Drawing.Size(48, 13)
        LaddressLabel.TabIndex = 66
        LaddressLabel.Text = "Address:"
        '
        'LcityLabel
        '
        LcityLabel.AutoSize = True
        LcityLabel.Location = New System.Drawing.Point(24, 146)
        LcityLabel.Name = "LcityLabel"
        LcityLabel.Size = New System.Drawing.Size(24, 13)
        LcityLabel.TabIndex = 67
        LcityLabel.Text = "City"
        '
        'LpinLabel
        '
        LpinLabel.AutoSize = True
        LpinLabel.Location = New System.Drawing.Point(343, 146)
        LpinLabel.Name = "LpinLabel"
        LpinLabel.Size = New System.Drawing.Size(22, 13)
        LpinLabel.TabIndex = 68
        LpinLabel.Text = "Pin"
        '
        'LemailLabel
        '
        LemailLabel.AutoSize = True
        LemailLabel.Location = New System.Drawing.Point(16, 172)
        LemailLabel.Name = "LemailLabel"
        LemailLabel.Size = New System.Drawing.Size(32, 13)
        LemailLabel.TabIndex = 69
        LemailLabel.Text = "Email"
        '
        'Lphone1Label
        '
        Lphone1Label.AutoSize = True
        Lphone1Label.Location = New System.Drawing.Point(4, 198)
        Lphone1Label.Name = "Lphone1Label"
        Lphone1Label.Size = New System.Drawing.Size(44, 13)
        Lphone1Label.TabIndex = 70
        Lphone1Label.Text = "Phone1"
        '
        'Lphone2Label
        '
        Lphone2Label.AutoSize = True
        Lphone2Label.Location = New System.Drawing.Point(321, 201)
        Lphone2Label.Name = "Lphone2Label"
        Lphone2Label.Size = New System.Drawing.Size(44, 13)
        Lphone2Label.TabIndex = 71
        Lphone2Label.Text = "Phone2"
        '
        'LmobileLabel
        '
        LmobileLabel.AutoSize = True
        LmobileLabel.Location = New System.Drawing.Point(321, 231)
        LmobileLabel.Name = "LmobileLabel"
        LmobileLabel.Size = New System.Drawing.Size(38, 13)
        LmobileLabel.TabIndex = 72
        LmobileLabel.Text = "Mobile"
        '
        'LcontactLabel
        '
        LcontactLabel.AutoSize = True
        LcontactLabel.Location = New System.Drawing.Point(4, 230)
        LcontactLabel.Name = "LcontactLabel"
        LcontactLabel.Size = New System.Drawing.Size(47, 13)
        LcontactLabel.TabIndex = 73
        LcontactLabel.Text = "Contact "
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(8, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(505, 43)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "Laboratory Master"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.labmasterTableAdapter = Me.LabmasterTableAdapter
        Me.TableAdapterManager.LabworkTableAdapter = Nothing
        Me.TableAdapterManager.medicalhelpTableAdapter = Nothing
        Me.TableAdapterManager.rxtypesTableAdapter = Nothing
        Me.TableAdapterManager.SMSdataTableAdapter = Nothing
        Me.TableAdapterManager.trplanTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LabmasterBindingNavigator
        '
        Me.LabmasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LabmasterBindingNavigator.BindingSource = Me.LabmasterBindingSource
        Me.LabmasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LabmasterBindingNavigator.DeleteItem = Nothing
        Me.LabmasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LabmasterBindingNavigatorSaveItem})
        Me.LabmasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LabmasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LabmasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LabmasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LabmasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LabmasterBindingNavigator.Name = "LabmasterBindingNavigator"
        Me.LabmasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LabmasterBindingNavigator.Size = New System.Drawing.Size(594, 25)
        Me.LabmasterBindingNavigator.TabIndex = 64
        Me.LabmasterBindingNavigator.Text = "BindingNavigator1"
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
        'LabmasterBindingNavigatorSaveItem
        '
        Me.LabmasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LabmasterBindingNavigatorSaveItem.Enabled = False
        Me.LabmasterBindingNavigatorSaveItem.Image = CType(resources.GetObject("LabmasterBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LabmasterBindingNavigatorSaveItem.Name = "LabmasterBindingNavigatorSaveItem"
        Me.LabmasterBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LabmasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(413, 42)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(48, 20)
        Me.IDTextBox.TabIndex = 65
        '
        'LnameTextBox
        '
        Me.LnameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LnameTextBox.Enabled = False
        Me.LnameTextBox.Location = New System.Drawing.Point(58, 91)
        Me.LnameTextBox.MaxLength = 100
        Me.LnameTextBox.Name = "LnameTextBox"
        Me.LnameTextBox.Size = New System.Drawing.Size(455, 20)
        Me.LnameTextBox.TabIndex = 66
        '
        'LaddressTextBox
        '
        Me.LaddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "laddress", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LaddressTextBox.Enabled = False
        Me.LaddressTextBox.Location = New System.Drawing.Point(58, 117)
        Me.LaddressTextBox.MaxLength = 255
        Me.LaddressTextBox.Name = "LaddressTextBox"
        Me.LaddressTextBox.Size = New System.Drawing.Size(455, 20)
        Me.LaddressTextBox.TabIndex = 67
        '
        'LcityTextBox
        '
        Me.LcityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lcity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LcityTextBox.Enabled = False
        Me.LcityTextBox.Location = New System.Drawing.Point(58, 143)
        Me.LcityTextBox.MaxLength = 50
        Me.LcityTextBox.Name = "LcityTextBox"
        Me.LcityTextBox.Size = New System.Drawing.Size(219, 20)
        Me.LcityTextBox.TabIndex = 68
        '
        'LpinTextBox
        '
        Me.LpinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lpin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LpinTextBox.Enabled = False
        Me.LpinTextBox.Location = New System.Drawing.Point(375, 143)
        Me.LpinTextBox.MaxLength = 10
        Me.LpinTextBox.Name = "LpinTextBox"
        Me.LpinTextBox.Size = New System.Drawing.Size(138, 20)
        Me.LpinTextBox.TabIndex = 69
        '
        'LemailTextBox
        '
        Me.LemailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lemail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LemailTextBox.Enabled = False
        Me.LemailTextBox.Location = New System.Drawing.Point(58, 169)
        Me.LemailTextBox.MaxLength = 100
        Me.LemailTextBox.Name = "LemailTextBox"
        Me.LemailTextBox.Size = New System.Drawing.Size(455, 20)
        Me.LemailTextBox.TabIndex = 70
        '
        'Lphone1TextBox
        '
        Me.Lphone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lphone1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Lphone1TextBox.Enabled = False
        Me.Lphone1TextBox.Location = New System.Drawing.Point(58, 195)
        Me.Lphone1TextBox.MaxLength = 15
        Me.Lphone1TextBox.Name = "Lphone1TextBox"
        Me.Lphone1TextBox.Size = New System.Drawing.Size(144, 20)
        Me.Lphone1TextBox.TabIndex = 71
        '
        'Lphone2TextBox
        '
        Me.Lphone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lphone2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Lphone2TextBox.Location = New System.Drawing.Point(375, 198)
        Me.Lphone2TextBox.MaxLength = 15
        Me.Lphone2TextBox.Name = "Lphone2TextBox"
        Me.Lphone2TextBox.Size = New System.Drawing.Size(138, 20)
        Me.Lphone2TextBox.TabIndex = 72
        '
        'LmobileTextBox
        '
        Me.LmobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lmobile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LmobileTextBox.Location = New System.Drawing.Point(375, 224)
        Me.LmobileTextBox.MaxLength = 15
        Me.LmobileTextBox.Name = "LmobileTextBox"
        Me.LmobileTextBox.Size = New System.Drawing.Size(138, 20)
        Me.LmobileTextBox.TabIndex = 73
        '
        'LcontactTextBox
        '
        Me.LcontactTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LcontactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LabmasterBindingSource, "lcontact", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LcontactTextBox.Location = New System.Drawing.Point(58, 227)
        Me.LcontactTextBox.MaxLength = 100
        Me.LcontactTextBox.Name = "LcontactTextBox"
        Me.LcontactTextBox.Size = New System.Drawing.Size(219, 20)
        Me.LcontactTextBox.TabIndex = 74
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(8, 271)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(194, 55)
        Me.Button3.TabIndex = 113
        Me.Button3.Text = "ADD NEW LAB"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(212, 271)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 55)
        Me.Button2.TabIndex = 112
        Me.Button2.Text = "EDIT LAB"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(413, 271)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 55)
        Me.Button1.TabIndex = 111
        Me.Button1.Text = "SAVE LAB"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'addlab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(594, 338)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(LcontactLabel)
        Me.Controls.Add(Me.LcontactTextBox)
        Me.Controls.Add(LmobileLabel)
        Me.Controls.Add(Me.LmobileTextBox)
        Me.Controls.Add(Lphone2Label)
        Me.Controls.Add(Me.Lphone2TextBox)
        Me.Controls.Add(Lphone1Label)
        Me.Controls.Add(Me.Lphone1TextBox)
        Me.Controls.Add(LemailLabel)
        Me.Controls.Add(Me.LemailTextBox)
        Me.Controls.Add(LpinLabel)
        Me.Controls.Add(Me.LpinTextBox)
        Me.Controls.Add(LcityLabel)
        Me.Controls.Add(Me.LcityTextBox)
        Me.Controls.Add(LaddressLabel)
        Me.Controls.Add(Me.LaddressTextBox)
        Me.Controls.Add(LnameLabel)
        Me.Controls.Add(Me.LnameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.LabmasterBindingNavigator)
        Me.Controls.Add(Me.Button5)
        Me.Name = "addlab"
        Me.Text = "addlab"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabmasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabmasterBindingNavigator.ResumeLayout(False)
        Me.LabmasterBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents LabmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.labmasterTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents LabmasterBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LabmasterBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LaddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LcityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LpinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LemailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lphone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lphone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LmobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LcontactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
