<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class family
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
        Dim FnameLabel As System.Windows.Forms.Label
        Dim RdateLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim PinLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim Phone2Label As System.Windows.Forms.Label
        Dim FamilydueLabel As System.Windows.Forms.Label
        Dim FamiliypaidLabel As System.Windows.Forms.Label
        Dim MailLabel As System.Windows.Forms.Label
        Dim LvisitLabel As System.Windows.Forms.Label
        Dim FdetailsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(family))
        Me.DfamilyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.DfamilyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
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
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.FnameTextBox = New System.Windows.Forms.TextBox()
        Me.RdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.PinTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.Phone2TextBox = New System.Windows.Forms.TextBox()
        Me.FamilydueTextBox = New System.Windows.Forms.TextBox()
        Me.FamiliypaidTextBox = New System.Windows.Forms.TextBox()
        Me.MailCheckBox = New System.Windows.Forms.CheckBox()
        Me.FdetailsTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DfamilyTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dfamilyTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        FnameLabel = New System.Windows.Forms.Label()
        RdateLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        PinLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        Phone2Label = New System.Windows.Forms.Label()
        FamilydueLabel = New System.Windows.Forms.Label()
        FamiliypaidLabel = New System.Windows.Forms.Label()
        MailLabel = New System.Windows.Forms.Label()
        LvisitLabel = New System.Windows.Forms.Label()
        FdetailsLabel = New System.Windows.Forms.Label()
        CType(Me.DfamilyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DfamilyBindingNavigator.SuspendLayout()
        CType(Me.DfamilyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FnameLabel
        '
        FnameLabel.AutoSize = True
        FnameLabel.Location = New System.Drawing.Point(12, 84)
        FnameLabel.Name = "FnameLabel"
        FnameLabel.Size = New System.Drawing.Size(67, 13)
        FnameLabel.TabIndex = 3
        FnameLabel.Text = "Family Name"
        '
        'RdateLabel
        '
        RdateLabel.AutoSize = True
        RdateLabel.Location = New System.Drawing.Point(12, 116)
        RdateLabel.Name = "RdateLabel"
        RdateLabel.Size = New System.Drawing.Size(30, 13)
        RdateLabel.TabIndex = 5
        RdateLabel.Text = "Date"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(12, 142)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(45, 13)
        AddressLabel.TabIndex = 7
        AddressLabel.Text = "Address"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(12, 174)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(24, 13)
        CityLabel.TabIndex = 9
        CityLabel.Text = "City"
        '
        'PinLabel
        '
        PinLabel.AutoSize = True
        PinLabel.Location = New System.Drawing.Point(322, 178)
        PinLabel.Name = "PinLabel"
        PinLabel.Size = New System.Drawing.Size(22, 13)
        PinLabel.TabIndex = 11
        PinLabel.Text = "Pin"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(12, 204)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(32, 13)
        StateLabel.TabIndex = 13
        StateLabel.Text = "State"
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(322, 204)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(43, 13)
        CountryLabel.TabIndex = 15
        CountryLabel.Text = "Country"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Location = New System.Drawing.Point(12, 231)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(44, 13)
        Phone1Label.TabIndex = 17
        Phone1Label.Text = "Phone1"
        '
        'Phone2Label
        '
        Phone2Label.AutoSize = True
        Phone2Label.Location = New System.Drawing.Point(319, 235)
        Phone2Label.Name = "Phone2Label"
        Phone2Label.Size = New System.Drawing.Size(44, 13)
        Phone2Label.TabIndex = 19
        Phone2Label.Text = "Phone2"
        '
        'FamilydueLabel
        '
        FamilydueLabel.AutoSize = True
        FamilydueLabel.Location = New System.Drawing.Point(8, 33)
        FamilydueLabel.Name = "FamilydueLabel"
        FamilydueLabel.Size = New System.Drawing.Size(64, 13)
        FamilydueLabel.TabIndex = 21
        FamilydueLabel.Text = "Family Dues"
        '
        'FamiliypaidLabel
        '
        FamiliypaidLabel.AutoSize = True
        FamiliypaidLabel.Location = New System.Drawing.Point(8, 62)
        FamiliypaidLabel.Name = "FamiliypaidLabel"
        FamiliypaidLabel.Size = New System.Drawing.Size(60, 13)
        FamiliypaidLabel.TabIndex = 23
        FamiliypaidLabel.Text = "Family Paid"
        '
        'MailLabel
        '
        MailLabel.AutoSize = True
        MailLabel.Location = New System.Drawing.Point(747, 240)
        MailLabel.Name = "MailLabel"
        MailLabel.Size = New System.Drawing.Size(26, 13)
        MailLabel.TabIndex = 25
        MailLabel.Text = "Mail"
        '
        'LvisitLabel
        '
        LvisitLabel.AutoSize = True
        LvisitLabel.Location = New System.Drawing.Point(9, 91)
        LvisitLabel.Name = "LvisitLabel"
        LvisitLabel.Size = New System.Drawing.Size(49, 13)
        LvisitLabel.TabIndex = 27
        LvisitLabel.Text = "Last Visit"
        '
        'FdetailsLabel
        '
        FdetailsLabel.AutoSize = True
        FdetailsLabel.Location = New System.Drawing.Point(12, 261)
        FdetailsLabel.Name = "FdetailsLabel"
        FdetailsLabel.Size = New System.Drawing.Size(39, 13)
        FdetailsLabel.TabIndex = 29
        FdetailsLabel.Text = "Details"
        '
        'DfamilyBindingNavigator
        '
        Me.DfamilyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DfamilyBindingNavigator.BindingSource = Me.DfamilyBindingSource
        Me.DfamilyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DfamilyBindingNavigator.DeleteItem = Nothing
        Me.DfamilyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.DfamilyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DfamilyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DfamilyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DfamilyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DfamilyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DfamilyBindingNavigator.Name = "DfamilyBindingNavigator"
        Me.DfamilyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DfamilyBindingNavigator.Size = New System.Drawing.Size(832, 25)
        Me.DfamilyBindingNavigator.TabIndex = 0
        Me.DfamilyBindingNavigator.Text = "BindingNavigator1"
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
        'DfamilyBindingSource
        '
        Me.DfamilyBindingSource.DataMember = "dfamily"
        Me.DfamilyBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorMoveFirstItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move First"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Move First"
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
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(612, 5)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(34, 20)
        Me.IDTextBox.TabIndex = 2
        '
        'FnameTextBox
        '
        Me.FnameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "fname", True))
        Me.FnameTextBox.Enabled = False
        Me.FnameTextBox.Location = New System.Drawing.Point(96, 81)
        Me.FnameTextBox.MaxLength = 100
        Me.FnameTextBox.Name = "FnameTextBox"
        Me.FnameTextBox.Size = New System.Drawing.Size(474, 20)
        Me.FnameTextBox.TabIndex = 4
        '
        'RdateDateTimePicker
        '
        ' A null date shows as today (and the mail flag below, bound by Checked, as unticked): Mono's
        ' binding throws on a null value, and on a Boolean pushed to CheckState.
        Me.RdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DfamilyBindingSource, "rdate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.RdateDateTimePicker.Enabled = False
        Me.RdateDateTimePicker.Location = New System.Drawing.Point(96, 109)
        Me.RdateDateTimePicker.Name = "RdateDateTimePicker"
        Me.RdateDateTimePicker.Size = New System.Drawing.Size(127, 20)
        Me.RdateDateTimePicker.TabIndex = 6
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "address", True))
        Me.AddressTextBox.Enabled = False
        Me.AddressTextBox.Location = New System.Drawing.Point(96, 135)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(474, 20)
        Me.AddressTextBox.TabIndex = 8
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "city", True))
        Me.CityTextBox.Enabled = False
        Me.CityTextBox.Location = New System.Drawing.Point(96, 171)
        Me.CityTextBox.MaxLength = 50
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CityTextBox.TabIndex = 10
        '
        'PinTextBox
        '
        Me.PinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "pin", True))
        Me.PinTextBox.Enabled = False
        Me.PinTextBox.Location = New System.Drawing.Point(370, 171)
        Me.PinTextBox.MaxLength = 10
        Me.PinTextBox.Name = "PinTextBox"
        Me.PinTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PinTextBox.TabIndex = 12
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "state", True))
        Me.StateTextBox.Enabled = False
        Me.StateTextBox.Location = New System.Drawing.Point(96, 197)
        Me.StateTextBox.MaxLength = 50
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StateTextBox.TabIndex = 14
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "country", True))
        Me.CountryTextBox.Enabled = False
        Me.CountryTextBox.Location = New System.Drawing.Point(371, 197)
        Me.CountryTextBox.MaxLength = 50
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CountryTextBox.TabIndex = 16
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "phone1", True))
        Me.Phone1TextBox.Enabled = False
        Me.Phone1TextBox.Location = New System.Drawing.Point(96, 228)
        Me.Phone1TextBox.MaxLength = 15
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Phone1TextBox.TabIndex = 18
        '
        'Phone2TextBox
        '
        Me.Phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "phone2", True))
        Me.Phone2TextBox.Enabled = False
        Me.Phone2TextBox.Location = New System.Drawing.Point(371, 228)
        Me.Phone2TextBox.MaxLength = 15
        Me.Phone2TextBox.Name = "Phone2TextBox"
        Me.Phone2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Phone2TextBox.TabIndex = 20
        '
        'FamilydueTextBox
        '
        Me.FamilydueTextBox.BackColor = System.Drawing.Color.LightGreen
        ' Dues and paid are shown only: under Mono, closing validates every box, and an empty
        ' number box fails to parse and keeps the form open.
        Me.FamilydueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "familydue", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.FamilydueTextBox.Enabled = False
        Me.FamilydueTextBox.Location = New System.Drawing.Point(86, 30)
        Me.FamilydueTextBox.Name = "FamilydueTextBox"
        Me.FamilydueTextBox.Size = New System.Drawing.Size(126, 20)
        Me.FamilydueTextBox.TabIndex = 22
        '
        'FamiliypaidTextBox
        '
        Me.FamiliypaidTextBox.BackColor = System.Drawing.Color.LightGreen
        Me.FamiliypaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "familiypaid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.FamiliypaidTextBox.Enabled = False
        Me.FamiliypaidTextBox.Location = New System.Drawing.Point(85, 55)
        Me.FamiliypaidTextBox.Name = "FamiliypaidTextBox"
        Me.FamiliypaidTextBox.Size = New System.Drawing.Size(127, 20)
        Me.FamiliypaidTextBox.TabIndex = 24
        '
        'MailCheckBox
        '
        Me.MailCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DfamilyBindingSource, "mail", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.MailCheckBox.Location = New System.Drawing.Point(779, 235)
        Me.MailCheckBox.Name = "MailCheckBox"
        Me.MailCheckBox.Size = New System.Drawing.Size(40, 24)
        Me.MailCheckBox.TabIndex = 26
        Me.MailCheckBox.UseVisualStyleBackColor = True
        '
        'FdetailsTextBox
        '
        Me.FdetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DfamilyBindingSource, "fdetails", True))
        Me.FdetailsTextBox.Enabled = False
        Me.FdetailsTextBox.Location = New System.Drawing.Point(96, 261)
        Me.FdetailsTextBox.Multiline = True
        Me.FdetailsTextBox.Name = "FdetailsTextBox"
        Me.FdetailsTextBox.Size = New System.Drawing.Size(717, 79)
        Me.FdetailsTextBox.TabIndex = 30
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(713, 5)
        Me.TextBox1.MaxLength = 40
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(106, 20)
        Me.TextBox1.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(654, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 20)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Search"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightGreen
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(85, 84)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(127, 20)
        Me.TextBox2.TabIndex = 33
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(613, 355)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 55)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "SAVE FAMILY DATA"
        Me.Button1.UseVisualStyleBackColor = False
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
        Me.TableAdapterManager.trplanTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(0, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(819, 43)
        Me.Button5.TabIndex = 59
        Me.Button5.Text = "Family Information Panel"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Azure
        Me.GroupBox1.Controls.Add(Me.FamilydueTextBox)
        Me.GroupBox1.Controls.Add(LvisitLabel)
        Me.GroupBox1.Controls.Add(Me.FamiliypaidTextBox)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(FamiliypaidLabel)
        Me.GroupBox1.Controls.Add(FamilydueLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(601, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 132)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(355, 355)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 55)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "EDIT FAMILY DATA"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(96, 355)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 55)
        Me.Button3.TabIndex = 110
        Me.Button3.Text = "ADD NEW FAMILY"
        Me.Button3.UseVisualStyleBackColor = False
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
        'family
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(832, 440)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(FnameLabel)
        Me.Controls.Add(Me.FnameTextBox)
        Me.Controls.Add(RdateLabel)
        Me.Controls.Add(Me.RdateDateTimePicker)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(PinLabel)
        Me.Controls.Add(Me.PinTextBox)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(Phone1Label)
        Me.Controls.Add(Me.Phone1TextBox)
        Me.Controls.Add(Phone2Label)
        Me.Controls.Add(Me.Phone2TextBox)
        Me.Controls.Add(MailLabel)
        Me.Controls.Add(Me.MailCheckBox)
        Me.Controls.Add(FdetailsLabel)
        Me.Controls.Add(Me.FdetailsTextBox)
        Me.Controls.Add(Me.DfamilyBindingNavigator)
        Me.Name = "family"
        Me.Text = "Family Data "
        CType(Me.DfamilyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DfamilyBindingNavigator.ResumeLayout(False)
        Me.DfamilyBindingNavigator.PerformLayout()
        CType(Me.DfamilyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DfamilyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DfamilyTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dfamilyTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DfamilyBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilydueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamiliypaidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FdetailsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
End Class
