<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.components = New System.ComponentModel.Container
        Dim PnameLabel As System.Windows.Forms.Label
        Dim RdateLabel As System.Windows.Forms.Label
        Dim BirthdateLabel As System.Windows.Forms.Label
        Dim SexLabel As System.Windows.Forms.Label
        Dim OccupationLabel As System.Windows.Forms.Label
        Dim ComplaintLabel As System.Windows.Forms.Label
        Dim HealthLabel As System.Windows.Forms.Label
        Dim AsaLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim EmailidLabel As System.Windows.Forms.Label
        Dim PdetailsLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Buttonhead = New System.Windows.Forms.Button
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
        Me.DfamilyTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dfamilyTableAdapter
        Me.DpatientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DpatientBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.pidtextbox = New System.Windows.Forms.TextBox
        Me.FamilynoTextBox = New System.Windows.Forms.TextBox
        Me.PnameTextBox = New System.Windows.Forms.TextBox
        Me.RdateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BirthdateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.SexTextBox = New System.Windows.Forms.TextBox
        Me.HealthTextBox = New System.Windows.Forms.TextBox
        Me.StatTextBox = New System.Windows.Forms.TextBox
        Me.AsaTextBox = New System.Windows.Forms.TextBox
        Me.MobileTextBox = New System.Windows.Forms.TextBox
        Me.EmailidTextBox = New System.Windows.Forms.TextBox
        Me.ReferredTextBox = New System.Windows.Forms.TextBox
        Me.RecallDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.LvisitDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DueTextBox = New System.Windows.Forms.TextBox
        Me.PaidTextBox = New System.Windows.Forms.TextBox
        Me.PdetailsTextBox = New System.Windows.Forms.TextBox
        Me.DfamilyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.famidtextbox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.DworkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DworkTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        PnameLabel = New System.Windows.Forms.Label
        RdateLabel = New System.Windows.Forms.Label
        BirthdateLabel = New System.Windows.Forms.Label
        SexLabel = New System.Windows.Forms.Label
        OccupationLabel = New System.Windows.Forms.Label
        ComplaintLabel = New System.Windows.Forms.Label
        HealthLabel = New System.Windows.Forms.Label
        AsaLabel = New System.Windows.Forms.Label
        CategoryLabel = New System.Windows.Forms.Label
        MobileLabel = New System.Windows.Forms.Label
        EmailidLabel = New System.Windows.Forms.Label
        PdetailsLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DpatientBindingNavigator.SuspendLayout()
        CType(Me.DfamilyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnameLabel
        '
        PnameLabel.AutoSize = True
        PnameLabel.Location = New System.Drawing.Point(8, 130)
        PnameLabel.Name = "PnameLabel"
        PnameLabel.Size = New System.Drawing.Size(35, 13)
        PnameLabel.TabIndex = 63
        PnameLabel.Text = "Name"
        '
        'RdateLabel
        '
        RdateLabel.AutoSize = True
        RdateLabel.Location = New System.Drawing.Point(288, 187)
        RdateLabel.Name = "RdateLabel"
        RdateLabel.Size = New System.Drawing.Size(53, 13)
        RdateLabel.TabIndex = 65
        RdateLabel.Text = "Reg Date"
        '
        'BirthdateLabel
        '
        BirthdateLabel.AutoSize = True
        BirthdateLabel.Location = New System.Drawing.Point(119, 187)
        BirthdateLabel.Name = "BirthdateLabel"
        BirthdateLabel.Size = New System.Drawing.Size(43, 13)
        BirthdateLabel.TabIndex = 67
        BirthdateLabel.Text = "Birtdate"
        '
        'SexLabel
        '
        SexLabel.AutoSize = True
        SexLabel.Location = New System.Drawing.Point(8, 187)
        SexLabel.Name = "SexLabel"
        SexLabel.Size = New System.Drawing.Size(42, 13)
        SexLabel.TabIndex = 69
        SexLabel.Text = "Gender"
        '
        'OccupationLabel
        '
        OccupationLabel.AutoSize = True
        OccupationLabel.Location = New System.Drawing.Point(8, 244)
        OccupationLabel.Name = "OccupationLabel"
        OccupationLabel.Size = New System.Drawing.Size(62, 13)
        OccupationLabel.TabIndex = 71
        OccupationLabel.Text = "Occupation"
        '
        'ComplaintLabel
        '
        ComplaintLabel.AutoSize = True
        ComplaintLabel.Location = New System.Drawing.Point(218, 322)
        ComplaintLabel.Name = "ComplaintLabel"
        ComplaintLabel.Size = New System.Drawing.Size(53, 13)
        ComplaintLabel.TabIndex = 73
        ComplaintLabel.Text = "Complaint"
        '
        'HealthLabel
        '
        HealthLabel.AutoSize = True
        HealthLabel.Location = New System.Drawing.Point(24, 357)
        HealthLabel.Name = "HealthLabel"
        HealthLabel.Size = New System.Drawing.Size(38, 13)
        HealthLabel.TabIndex = 75
        HealthLabel.Text = "Health"
        '
        'AsaLabel
        '
        AsaLabel.AutoSize = True
        AsaLabel.Location = New System.Drawing.Point(35, 326)
        AsaLabel.Name = "AsaLabel"
        AsaLabel.Size = New System.Drawing.Size(28, 13)
        AsaLabel.TabIndex = 79
        AsaLabel.Text = "ASA"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(232, 248)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(49, 13)
        CategoryLabel.TabIndex = 81
        CategoryLabel.Text = "Category"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(8, 215)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(38, 13)
        MobileLabel.TabIndex = 83
        MobileLabel.Text = "Mobile"
        '
        'EmailidLabel
        '
        EmailidLabel.AutoSize = True
        EmailidLabel.Location = New System.Drawing.Point(241, 216)
        EmailidLabel.Name = "EmailidLabel"
        EmailidLabel.Size = New System.Drawing.Size(32, 13)
        EmailidLabel.TabIndex = 85
        EmailidLabel.Text = "Email"
        '
        'PdetailsLabel
        '
        PdetailsLabel.AutoSize = True
        PdetailsLabel.Location = New System.Drawing.Point(23, 430)
        PdetailsLabel.Name = "PdetailsLabel"
        PdetailsLabel.Size = New System.Drawing.Size(39, 13)
        PdetailsLabel.TabIndex = 97
        PdetailsLabel.Text = "Details"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(18, 13)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(42, 13)
        Label4.TabIndex = 29
        Label4.Text = "Ref. By"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(19, 36)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(37, 13)
        Label5.TabIndex = 19
        Label5.Text = "Status"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(21, 66)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(37, 13)
        Label6.TabIndex = 31
        Label6.Text = "Recall"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(18, 88)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(49, 13)
        Label7.TabIndex = 33
        Label7.Text = "Last Visit"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(21, 117)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(32, 13)
        Label8.TabIndex = 35
        Label8.Text = "Dues"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(21, 139)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(28, 13)
        Label9.TabIndex = 37
        Label9.Text = "Paid"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(8, 156)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(36, 13)
        Label10.TabIndex = 115
        Label10.Text = "Family"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(21, 161)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(46, 13)
        Label3.TabIndex = 140
        Label3.Text = "Balance"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(7, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(973, 43)
        Me.Button5.TabIndex = 58
        Me.Button5.Text = "Patient Information Window"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Button4.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(7, 266)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(483, 43)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Medical Information"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Buttonhead
        '
        Me.Buttonhead.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Buttonhead.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonhead.Location = New System.Drawing.Point(7, 74)
        Me.Buttonhead.Name = "Buttonhead"
        Me.Buttonhead.Size = New System.Drawing.Size(715, 43)
        Me.Buttonhead.TabIndex = 56
        Me.Buttonhead.Text = "Personal Infomation"
        Me.Buttonhead.UseVisualStyleBackColor = False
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.chartTableAdapter = Nothing
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Me.DfamilyTableAdapter
        Me.TableAdapterManager.dmasterTableAdapter = Nothing
        Me.TableAdapterManager.dpatientTableAdapter = Me.DpatientTableAdapter
        Me.TableAdapterManager.dworkTableAdapter = Nothing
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
        'DfamilyTableAdapter
        '
        Me.DfamilyTableAdapter.ClearBeforeFill = True
        '
        'DpatientBindingNavigator
        '
        Me.DpatientBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DpatientBindingNavigator.BindingSource = Me.DpatientBindingSource
        Me.DpatientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DpatientBindingNavigator.DeleteItem = Nothing
        Me.DpatientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DpatientBindingNavigatorSaveItem})
        Me.DpatientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DpatientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DpatientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DpatientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DpatientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DpatientBindingNavigator.Name = "DpatientBindingNavigator"
        Me.DpatientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DpatientBindingNavigator.Size = New System.Drawing.Size(979, 25)
        Me.DpatientBindingNavigator.TabIndex = 59
        Me.DpatientBindingNavigator.Text = "BindingNavigator1"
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
        'DpatientBindingNavigatorSaveItem
        '
        Me.DpatientBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DpatientBindingNavigatorSaveItem.Enabled = False
        Me.DpatientBindingNavigatorSaveItem.Image = CType(resources.GetObject("DpatientBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DpatientBindingNavigatorSaveItem.Name = "DpatientBindingNavigatorSaveItem"
        Me.DpatientBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DpatientBindingNavigatorSaveItem.Text = "Save Data"
        '
        'pidtextbox
        '
        Me.pidtextbox.BackColor = System.Drawing.Color.MediumTurquoise
        Me.pidtextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "ID", True))
        Me.pidtextbox.Enabled = False
        Me.pidtextbox.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.pidtextbox.Location = New System.Drawing.Point(915, 3)
        Me.pidtextbox.Name = "pidtextbox"
        Me.pidtextbox.Size = New System.Drawing.Size(52, 20)
        Me.pidtextbox.TabIndex = 60
        '
        'FamilynoTextBox
        '
        ' Family number, due and paid are set in code and written by WriteValue: under Mono, closing
        ' validates every box, and an empty number box fails to parse and keeps the form open.
        Me.FamilynoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "familyno", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.FamilynoTextBox.Enabled = False
        Me.FamilynoTextBox.Location = New System.Drawing.Point(929, 2)
        Me.FamilynoTextBox.Name = "FamilynoTextBox"
        Me.FamilynoTextBox.Size = New System.Drawing.Size(38, 20)
        Me.FamilynoTextBox.TabIndex = 62
        '
        'PnameTextBox
        '
        Me.PnameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "pname", True))
        Me.PnameTextBox.Enabled = False
        Me.PnameTextBox.Location = New System.Drawing.Point(71, 123)
        Me.PnameTextBox.MaxLength = 100
        Me.PnameTextBox.Name = "PnameTextBox"
        Me.PnameTextBox.Size = New System.Drawing.Size(419, 20)
        Me.PnameTextBox.TabIndex = 0
        '
        'RdateDateTimePicker
        '
        ' A null date shows as today (here and in the three date pickers below): Mono's binding
        ' throws on a null date instead of leaving the picker as it is.
        Me.RdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DpatientBindingSource, "rdate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.RdateDateTimePicker.Enabled = False
        Me.RdateDateTimePicker.Location = New System.Drawing.Point(358, 182)
        Me.RdateDateTimePicker.Name = "RdateDateTimePicker"
        Me.RdateDateTimePicker.Size = New System.Drawing.Size(131, 20)
        Me.RdateDateTimePicker.TabIndex = 3
        '
        'BirthdateDateTimePicker
        '
        Me.BirthdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DpatientBindingSource, "birthdate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.BirthdateDateTimePicker.Enabled = False
        Me.BirthdateDateTimePicker.Location = New System.Drawing.Point(160, 182)
        Me.BirthdateDateTimePicker.Name = "BirthdateDateTimePicker"
        Me.BirthdateDateTimePicker.Size = New System.Drawing.Size(113, 20)
        Me.BirthdateDateTimePicker.TabIndex = 2
        '
        'SexTextBox
        '
        Me.SexTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "sex", True))
        Me.SexTextBox.Enabled = False
        Me.SexTextBox.Location = New System.Drawing.Point(71, 182)
        Me.SexTextBox.MaxLength = 1
        Me.SexTextBox.Name = "SexTextBox"
        Me.SexTextBox.Size = New System.Drawing.Size(40, 20)
        Me.SexTextBox.TabIndex = 1
        Me.SexTextBox.Text = "M"
        '
        'HealthTextBox
        '
        Me.HealthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "health", True))
        Me.HealthTextBox.Enabled = False
        Me.HealthTextBox.Location = New System.Drawing.Point(69, 350)
        Me.HealthTextBox.Name = "HealthTextBox"
        Me.HealthTextBox.Size = New System.Drawing.Size(414, 20)
        Me.HealthTextBox.TabIndex = 10
        '
        'StatTextBox
        '
        Me.StatTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "stat", True))
        Me.StatTextBox.Enabled = False
        Me.StatTextBox.Location = New System.Drawing.Point(77, 36)
        Me.StatTextBox.MaxLength = 1
        Me.StatTextBox.Name = "StatTextBox"
        Me.StatTextBox.Size = New System.Drawing.Size(43, 20)
        Me.StatTextBox.TabIndex = 1
        '
        'AsaTextBox
        '
        Me.AsaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "asa", True))
        Me.AsaTextBox.Enabled = False
        Me.AsaTextBox.Location = New System.Drawing.Point(69, 319)
        Me.AsaTextBox.MaxLength = 5
        Me.AsaTextBox.Name = "AsaTextBox"
        Me.AsaTextBox.Size = New System.Drawing.Size(74, 20)
        Me.AsaTextBox.TabIndex = 8
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "mobile", True))
        Me.MobileTextBox.Enabled = False
        Me.MobileTextBox.Location = New System.Drawing.Point(70, 208)
        Me.MobileTextBox.MaxLength = 15
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Size = New System.Drawing.Size(147, 20)
        Me.MobileTextBox.TabIndex = 4
        '
        'EmailidTextBox
        '
        Me.EmailidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "emailid", True))
        Me.EmailidTextBox.Enabled = False
        Me.EmailidTextBox.Location = New System.Drawing.Point(289, 209)
        Me.EmailidTextBox.MaxLength = 100
        Me.EmailidTextBox.Name = "EmailidTextBox"
        Me.EmailidTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EmailidTextBox.TabIndex = 5
        '
        'ReferredTextBox
        '
        Me.ReferredTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "referred", True))
        Me.ReferredTextBox.Enabled = False
        Me.ReferredTextBox.Location = New System.Drawing.Point(77, 10)
        Me.ReferredTextBox.MaxLength = 100
        Me.ReferredTextBox.Name = "ReferredTextBox"
        Me.ReferredTextBox.Size = New System.Drawing.Size(116, 20)
        Me.ReferredTextBox.TabIndex = 0
        '
        'RecallDateTimePicker
        '
        Me.RecallDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DpatientBindingSource, "recall", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.RecallDateTimePicker.Enabled = False
        Me.RecallDateTimePicker.Location = New System.Drawing.Point(77, 62)
        Me.RecallDateTimePicker.Name = "RecallDateTimePicker"
        Me.RecallDateTimePicker.Size = New System.Drawing.Size(113, 20)
        Me.RecallDateTimePicker.TabIndex = 90
        '
        'LvisitDateTimePicker
        '
        Me.LvisitDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DpatientBindingSource, "lvisit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.LvisitDateTimePicker.Enabled = False
        Me.LvisitDateTimePicker.Location = New System.Drawing.Point(80, 88)
        Me.LvisitDateTimePicker.Name = "LvisitDateTimePicker"
        Me.LvisitDateTimePicker.Size = New System.Drawing.Size(113, 20)
        Me.LvisitDateTimePicker.TabIndex = 92
        '
        'DueTextBox
        '
        Me.DueTextBox.BackColor = System.Drawing.Color.LightGreen
        Me.DueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "due", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DueTextBox.Enabled = False
        Me.DueTextBox.Location = New System.Drawing.Point(80, 114)
        Me.DueTextBox.Name = "DueTextBox"
        Me.DueTextBox.Size = New System.Drawing.Size(113, 20)
        Me.DueTextBox.TabIndex = 1
        '
        'PaidTextBox
        '
        Me.PaidTextBox.BackColor = System.Drawing.Color.LightGreen
        Me.PaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "paid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PaidTextBox.Enabled = False
        Me.PaidTextBox.Location = New System.Drawing.Point(80, 136)
        Me.PaidTextBox.Name = "PaidTextBox"
        Me.PaidTextBox.Size = New System.Drawing.Size(113, 20)
        Me.PaidTextBox.TabIndex = 2
        '
        'PdetailsTextBox
        '
        Me.PdetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "pdetails", True))
        Me.PdetailsTextBox.Enabled = False
        Me.PdetailsTextBox.Location = New System.Drawing.Point(68, 427)
        Me.PdetailsTextBox.Multiline = True
        Me.PdetailsTextBox.Name = "PdetailsTextBox"
        Me.PdetailsTextBox.Size = New System.Drawing.Size(651, 59)
        Me.PdetailsTextBox.TabIndex = 11
        '
        'DfamilyBindingSource
        '
        Me.DfamilyBindingSource.DataMember = "dfamily"
        Me.DfamilyBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'famidtextbox
        '
        Me.famidtextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "ID", True))
        Me.famidtextbox.Location = New System.Drawing.Point(382, 3)
        Me.famidtextbox.Name = "famidtextbox"
        Me.famidtextbox.Size = New System.Drawing.Size(38, 20)
        Me.famidtextbox.TabIndex = 101
        Me.famidtextbox.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Khaki
        Me.Label2.Font = New System.Drawing.Font("Segoe Marker", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(501, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(218, 22)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Family Members"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Azure
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.ReferredTextBox)
        Me.GroupBox1.Controls.Add(Me.StatTextBox)
        Me.GroupBox1.Controls.Add(Me.RecallDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.LvisitDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.DueTextBox)
        Me.GroupBox1.Controls.Add(Me.PaidTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(739, 240)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 214)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LightGreen
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(80, 158)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(113, 20)
        Me.TextBox1.TabIndex = 3
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(80, 185)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(113, 23)
        Me.Button6.TabIndex = 139
        Me.Button6.Text = "Reset Balance Fees"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(291, 399)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton7.TabIndex = 114
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Blood Dyscrasia"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(172, 399)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton6.TabIndex = 113
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Asthama"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(68, 399)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(94, 17)
        Me.RadioButton5.TabIndex = 112
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Renal Disease"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(400, 376)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton4.TabIndex = 111
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "CHD History"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(291, 376)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton3.TabIndex = 110
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Allergies"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(172, 376)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton2.TabIndex = 109
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Hypertension"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(68, 376)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton1.TabIndex = 108
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Diabetes"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "occupation", True))
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(68, 240)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.ComboBox1.TabIndex = 6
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
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "complaint", True))
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(286, 318)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.TabIndex = 9
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "category", True))
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(289, 241)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox3.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(501, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(218, 18)
        Me.Label11.TabIndex = 121
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(501, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(218, 18)
        Me.Label12.TabIndex = 122
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(501, 179)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(218, 18)
        Me.Label13.TabIndex = 123
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(501, 197)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(218, 18)
        Me.Label14.TabIndex = 124
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(501, 215)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(218, 18)
        Me.Label15.TabIndex = 125
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(501, 233)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(218, 16)
        Me.Label16.TabIndex = 130
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(501, 249)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(218, 16)
        Me.Label17.TabIndex = 129
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(501, 265)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(218, 16)
        Me.Label18.TabIndex = 128
        Me.Label18.Text = " "
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(501, 281)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(218, 16)
        Me.Label19.TabIndex = 127
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(501, 297)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(218, 16)
        Me.Label20.TabIndex = 126
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(501, 329)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(218, 16)
        Me.Label22.TabIndex = 132
        Me.Label22.Text = " "
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(501, 313)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(218, 16)
        Me.Label21.TabIndex = 131
        Me.Label21.Text = " "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(69, 542)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 55)
        Me.Button3.TabIndex = 134
        Me.Button3.Text = "ADD NEW PATIENT"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(291, 542)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 55)
        Me.Button2.TabIndex = 133
        Me.Button2.Text = "EDIT PATIENT"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(519, 542)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 55)
        Me.Button1.TabIndex = 132
        Me.Button1.Text = "SAVE PATIENT DATA"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.DfamilyBindingSource
        Me.ComboBox4.DisplayMember = "fname"
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(501, 373)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(218, 21)
        Me.ComboBox4.TabIndex = 12
        Me.ComboBox4.ValueMember = "ID"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGreen
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(71, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(419, 21)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = " "
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Khaki
        Me.Label23.Font = New System.Drawing.Font("Segoe Marker", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(501, 348)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(218, 22)
        Me.Label23.TabIndex = 137
        Me.Label23.Text = "Select New Family"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(738, 468)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(225, 129)
        Me.GroupBox2.TabIndex = 138
        Me.GroupBox2.TabStop = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(213, 23)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "SEARCH FILTER BOX"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 22)
        Me.Label25.TabIndex = 68
        Me.Label25.Text = "Mobile"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(9, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 22)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Category"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(9, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 22)
        Me.Label27.TabIndex = 66
        Me.Label27.Text = "Patient Name"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Yellow
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.Location = New System.Drawing.Point(92, 91)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(116, 20)
        Me.TextBox5.TabIndex = 65
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Yellow
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Location = New System.Drawing.Point(92, 65)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(116, 20)
        Me.TextBox3.TabIndex = 65
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Yellow
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Location = New System.Drawing.Point(91, 39)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(117, 20)
        Me.TextBox2.TabIndex = 64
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
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(779, 77)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(139, 134)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 139
        Me.PictureBox1.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(915, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(57, 20)
        Me.TextBox4.TabIndex = 140
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(779, 215)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(139, 23)
        Me.Button7.TabIndex = 141
        Me.Button7.Text = "Delete Picture File"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(979, 609)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.famidtextbox)
        Me.Controls.Add(Me.pidtextbox)
        Me.Controls.Add(Me.FamilynoTextBox)
        Me.Controls.Add(PnameLabel)
        Me.Controls.Add(Me.PnameTextBox)
        Me.Controls.Add(RdateLabel)
        Me.Controls.Add(Me.RdateDateTimePicker)
        Me.Controls.Add(BirthdateLabel)
        Me.Controls.Add(Me.BirthdateDateTimePicker)
        Me.Controls.Add(SexLabel)
        Me.Controls.Add(Me.SexTextBox)
        Me.Controls.Add(OccupationLabel)
        Me.Controls.Add(ComplaintLabel)
        Me.Controls.Add(HealthLabel)
        Me.Controls.Add(Me.HealthTextBox)
        Me.Controls.Add(AsaLabel)
        Me.Controls.Add(Me.AsaTextBox)
        Me.Controls.Add(CategoryLabel)
        Me.Controls.Add(MobileLabel)
        Me.Controls.Add(Me.MobileTextBox)
        Me.Controls.Add(EmailidLabel)
        Me.Controls.Add(Me.EmailidTextBox)
        Me.Controls.Add(PdetailsLabel)
        Me.Controls.Add(Me.PdetailsTextBox)
        Me.Controls.Add(Me.DpatientBindingNavigator)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Buttonhead)
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Patient Data"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DpatientBindingNavigator.ResumeLayout(False)
        Me.DpatientBindingNavigator.PerformLayout()
        CType(Me.DfamilyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DworkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Buttonhead As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DpatientBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DpatientBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents pidtextbox As System.Windows.Forms.TextBox
    Friend WithEvents FamilynoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BirthdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HealthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AsaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferredTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecallDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LvisitDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PdetailsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DfamilyTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dfamilyTableAdapter
    Friend WithEvents DfamilyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents famidtextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DworkTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dworkTableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
