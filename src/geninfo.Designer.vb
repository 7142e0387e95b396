<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class geninfo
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
        Dim ClinicnameLabel As System.Windows.Forms.Label
        Dim CaddressLabel As System.Windows.Forms.Label
        Dim CcityLabel As System.Windows.Forms.Label
        Dim CpinLabel As System.Windows.Forms.Label
        Dim IseriesLabel As System.Windows.Forms.Label
        Dim RnumberLabel As System.Windows.Forms.Label
        Dim RnumberLabel1 As System.Windows.Forms.Label
        Dim ItopmarginLabel As System.Windows.Forms.Label
        Dim IleftmarginLabel As System.Windows.Forms.Label
        Dim RtopmarginLabel As System.Windows.Forms.Label
        Dim RleftmarginLabel As System.Windows.Forms.Label
        Dim ReptopmarginLabel As System.Windows.Forms.Label
        Dim RepleftmarginLabel As System.Windows.Forms.Label
        Dim RxtopmarginLabel As System.Windows.Forms.Label
        Dim RxleftmarginLabel As System.Windows.Forms.Label
        Dim LntopmarginLabel As System.Windows.Forms.Label
        Dim LnleftmarginLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet
        Me.SMSdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSdataTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
        Me.ClinicnameTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.CaddressTextBox = New System.Windows.Forms.TextBox
        Me.CcityTextBox = New System.Windows.Forms.TextBox
        Me.CpinTextBox = New System.Windows.Forms.TextBox
        Me.IseriesTextBox = New System.Windows.Forms.TextBox
        Me.RnumberTextBox = New System.Windows.Forms.TextBox
        Me.ItopmarginTextBox = New System.Windows.Forms.TextBox
        Me.IleftmarginTextBox = New System.Windows.Forms.TextBox
        Me.RtopmarginTextBox = New System.Windows.Forms.TextBox
        Me.RleftmarginTextBox = New System.Windows.Forms.TextBox
        Me.ReptopmarginTextBox = New System.Windows.Forms.TextBox
        Me.RepleftmarginTextBox = New System.Windows.Forms.TextBox
        Me.RxtopmarginTextBox = New System.Windows.Forms.TextBox
        Me.RxleftmarginTextBox = New System.Windows.Forms.TextBox
        Me.LntopmarginTextBox = New System.Windows.Forms.TextBox
        Me.LnleftmarginTextBox = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.InumberTextBox = New System.Windows.Forms.TextBox
        Me.tpleftmargintextbox = New System.Windows.Forms.TextBox
        Me.tptopmargintextbox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        ClinicnameLabel = New System.Windows.Forms.Label
        CaddressLabel = New System.Windows.Forms.Label
        CcityLabel = New System.Windows.Forms.Label
        CpinLabel = New System.Windows.Forms.Label
        IseriesLabel = New System.Windows.Forms.Label
        RnumberLabel = New System.Windows.Forms.Label
        RnumberLabel1 = New System.Windows.Forms.Label
        ItopmarginLabel = New System.Windows.Forms.Label
        IleftmarginLabel = New System.Windows.Forms.Label
        RtopmarginLabel = New System.Windows.Forms.Label
        RleftmarginLabel = New System.Windows.Forms.Label
        ReptopmarginLabel = New System.Windows.Forms.Label
        RepleftmarginLabel = New System.Windows.Forms.Label
        RxtopmarginLabel = New System.Windows.Forms.Label
        RxleftmarginLabel = New System.Windows.Forms.Label
        LntopmarginLabel = New System.Windows.Forms.Label
        LnleftmarginLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClinicnameLabel
        '
        ClinicnameLabel.AutoSize = True
        ClinicnameLabel.Location = New System.Drawing.Point(11, 66)
        ClinicnameLabel.Name = "ClinicnameLabel"
        ClinicnameLabel.Size = New System.Drawing.Size(61, 13)
        ClinicnameLabel.TabIndex = 65
        ClinicnameLabel.Text = "Clnic Name"
        '
        'CaddressLabel
        '
        CaddressLabel.AutoSize = True
        CaddressLabel.Location = New System.Drawing.Point(11, 96)
        CaddressLabel.Name = "CaddressLabel"
        CaddressLabel.Size = New System.Drawing.Size(45, 13)
        CaddressLabel.TabIndex = 108
        CaddressLabel.Text = "Address"
        '
        'CcityLabel
        '
        CcityLabel.AutoSize = True
        CcityLabel.Location = New System.Drawing.Point(11, 122)
        CcityLabel.Name = "CcityLabel"
        CcityLabel.Size = New System.Drawing.Size(24, 13)
        CcityLabel.TabIndex = 109
        CcityLabel.Text = "City"
        '
        'CpinLabel
        '
        CpinLabel.AutoSize = True
        CpinLabel.Location = New System.Drawing.Point(344, 115)
        CpinLabel.Name = "CpinLabel"
        CpinLabel.Size = New System.Drawing.Size(22, 13)
        CpinLabel.TabIndex = 110
        CpinLabel.Text = "Pin"
        '
        'IseriesLabel
        '
        IseriesLabel.AutoSize = True
        IseriesLabel.Location = New System.Drawing.Point(11, 214)
        IseriesLabel.Name = "IseriesLabel"
        IseriesLabel.Size = New System.Drawing.Size(74, 13)
        IseriesLabel.TabIndex = 111
        IseriesLabel.Text = "Invoice Series"
        '
        'RnumberLabel
        '
        RnumberLabel.AutoSize = True
        RnumberLabel.Location = New System.Drawing.Point(190, 210)
        RnumberLabel.Name = "RnumberLabel"
        RnumberLabel.Size = New System.Drawing.Size(56, 13)
        RnumberLabel.TabIndex = 112
        RnumberLabel.Text = "In.Number"
        '
        'RnumberLabel1
        '
        RnumberLabel1.AutoSize = True
        RnumberLabel1.Location = New System.Drawing.Point(402, 210)
        RnumberLabel1.Name = "RnumberLabel1"
        RnumberLabel1.Size = New System.Drawing.Size(64, 13)
        RnumberLabel1.TabIndex = 113
        RnumberLabel1.Text = "Rct Number"
        '
        'ItopmarginLabel
        '
        ItopmarginLabel.AutoSize = True
        ItopmarginLabel.Location = New System.Drawing.Point(11, 236)
        ItopmarginLabel.Name = "ItopmarginLabel"
        ItopmarginLabel.Size = New System.Drawing.Size(76, 13)
        ItopmarginLabel.TabIndex = 114
        ItopmarginLabel.Text = "In. Top Margin"
        '
        'IleftmarginLabel
        '
        IleftmarginLabel.AutoSize = True
        IleftmarginLabel.Location = New System.Drawing.Point(190, 239)
        IleftmarginLabel.Name = "IleftmarginLabel"
        IleftmarginLabel.Size = New System.Drawing.Size(60, 13)
        IleftmarginLabel.TabIndex = 115
        IleftmarginLabel.Text = "Left Margin"
        '
        'RtopmarginLabel
        '
        RtopmarginLabel.AutoSize = True
        RtopmarginLabel.Location = New System.Drawing.Point(11, 262)
        RtopmarginLabel.Name = "RtopmarginLabel"
        RtopmarginLabel.Size = New System.Drawing.Size(81, 13)
        RtopmarginLabel.TabIndex = 116
        RtopmarginLabel.Text = "Rct Top Margin"
        '
        'RleftmarginLabel
        '
        RleftmarginLabel.AutoSize = True
        RleftmarginLabel.Location = New System.Drawing.Point(190, 266)
        RleftmarginLabel.Name = "RleftmarginLabel"
        RleftmarginLabel.Size = New System.Drawing.Size(60, 13)
        RleftmarginLabel.TabIndex = 117
        RleftmarginLabel.Text = "Left Margin"
        '
        'ReptopmarginLabel
        '
        ReptopmarginLabel.AutoSize = True
        ReptopmarginLabel.Location = New System.Drawing.Point(12, 288)
        ReptopmarginLabel.Name = "ReptopmarginLabel"
        ReptopmarginLabel.Size = New System.Drawing.Size(84, 13)
        ReptopmarginLabel.TabIndex = 118
        ReptopmarginLabel.Text = "Rep Top Margin"
        '
        'RepleftmarginLabel
        '
        RepleftmarginLabel.AutoSize = True
        RepleftmarginLabel.Location = New System.Drawing.Point(190, 292)
        RepleftmarginLabel.Name = "RepleftmarginLabel"
        RepleftmarginLabel.Size = New System.Drawing.Size(63, 13)
        RepleftmarginLabel.TabIndex = 119
        RepleftmarginLabel.Text = "Left Margin:"
        '
        'RxtopmarginLabel
        '
        RxtopmarginLabel.AutoSize = True
        RxtopmarginLabel.Location = New System.Drawing.Point(12, 314)
        RxtopmarginLabel.Name = "RxtopmarginLabel"
        RxtopmarginLabel.Size = New System.Drawing.Size(77, 13)
        RxtopmarginLabel.TabIndex = 120
        RxtopmarginLabel.Text = "Rx Top Margin"
        '
        'RxleftmarginLabel
        '
        RxleftmarginLabel.AutoSize = True
        RxleftmarginLabel.Location = New System.Drawing.Point(190, 314)
        RxleftmarginLabel.Name = "RxleftmarginLabel"
        RxleftmarginLabel.Size = New System.Drawing.Size(60, 13)
        RxleftmarginLabel.TabIndex = 121
        RxleftmarginLabel.Text = "Left Margin"
        '
        'LntopmarginLabel
        '
        LntopmarginLabel.AutoSize = True
        LntopmarginLabel.Location = New System.Drawing.Point(12, 340)
        LntopmarginLabel.Name = "LntopmarginLabel"
        LntopmarginLabel.Size = New System.Drawing.Size(82, 13)
        LntopmarginLabel.TabIndex = 122
        LntopmarginLabel.Text = "Lab Top Margin"
        '
        'LnleftmarginLabel
        '
        LnleftmarginLabel.AutoSize = True
        LnleftmarginLabel.Location = New System.Drawing.Point(190, 340)
        LnleftmarginLabel.Name = "LnleftmarginLabel"
        LnleftmarginLabel.Size = New System.Drawing.Size(60, 13)
        LnleftmarginLabel.TabIndex = 123
        LnleftmarginLabel.Text = "Left Margin"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(190, 368)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(60, 13)
        Label1.TabIndex = 129
        Label1.Text = "Left Margin"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 368)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(95, 13)
        Label2.TabIndex = 128
        Label2.Text = "Tr PlanTop Margin"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(1, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(492, 43)
        Me.Button5.TabIndex = 64
        Me.Button5.Text = "General Information Panel"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.SMSdataTableAdapter = Me.SMSdataTableAdapter
        Me.TableAdapterManager.trplanTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClinicnameTextBox
        '
        Me.ClinicnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "clinicname", True))
        Me.ClinicnameTextBox.Location = New System.Drawing.Point(77, 63)
        Me.ClinicnameTextBox.MaxLength = 30
        Me.ClinicnameTextBox.Name = "ClinicnameTextBox"
        Me.ClinicnameTextBox.Size = New System.Drawing.Size(416, 20)
        Me.ClinicnameTextBox.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(378, 304)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 53)
        Me.Button2.TabIndex = 108
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CaddressTextBox
        '
        Me.CaddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "caddress", True))
        Me.CaddressTextBox.Location = New System.Drawing.Point(77, 89)
        Me.CaddressTextBox.MaxLength = 255
        Me.CaddressTextBox.Name = "CaddressTextBox"
        Me.CaddressTextBox.Size = New System.Drawing.Size(416, 20)
        Me.CaddressTextBox.TabIndex = 1
        '
        'CcityTextBox
        '
        Me.CcityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "ccity", True))
        Me.CcityTextBox.Location = New System.Drawing.Point(77, 115)
        Me.CcityTextBox.MaxLength = 50
        Me.CcityTextBox.Name = "CcityTextBox"
        Me.CcityTextBox.Size = New System.Drawing.Size(250, 20)
        Me.CcityTextBox.TabIndex = 2
        '
        'CpinTextBox
        '
        Me.CpinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "cpin", True))
        Me.CpinTextBox.Location = New System.Drawing.Point(393, 115)
        Me.CpinTextBox.MaxLength = 10
        Me.CpinTextBox.Name = "CpinTextBox"
        Me.CpinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CpinTextBox.TabIndex = 3
        '
        'IseriesTextBox
        '
        Me.IseriesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "iseries", True))
        Me.IseriesTextBox.Location = New System.Drawing.Point(112, 207)
        Me.IseriesTextBox.MaxLength = 5
        Me.IseriesTextBox.Name = "IseriesTextBox"
        Me.IseriesTextBox.Size = New System.Drawing.Size(70, 20)
        Me.IseriesTextBox.TabIndex = 4
        '
        'RnumberTextBox
        '
        Me.RnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "rnumber", True))
        Me.RnumberTextBox.Location = New System.Drawing.Point(405, 232)
        Me.RnumberTextBox.MaxLength = 5
        Me.RnumberTextBox.Name = "RnumberTextBox"
        Me.RnumberTextBox.Size = New System.Drawing.Size(61, 20)
        Me.RnumberTextBox.TabIndex = 6
        '
        'ItopmarginTextBox
        '
        Me.ItopmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "itopmargin", True))
        Me.ItopmarginTextBox.Location = New System.Drawing.Point(112, 233)
        Me.ItopmarginTextBox.MaxLength = 3
        Me.ItopmarginTextBox.Name = "ItopmarginTextBox"
        Me.ItopmarginTextBox.Size = New System.Drawing.Size(70, 20)
        Me.ItopmarginTextBox.TabIndex = 7
        '
        'IleftmarginTextBox
        '
        Me.IleftmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "ileftmargin", True))
        Me.IleftmarginTextBox.Location = New System.Drawing.Point(266, 236)
        Me.IleftmarginTextBox.MaxLength = 3
        Me.IleftmarginTextBox.Name = "IleftmarginTextBox"
        Me.IleftmarginTextBox.Size = New System.Drawing.Size(61, 20)
        Me.IleftmarginTextBox.TabIndex = 8
        '
        'RtopmarginTextBox
        '
        Me.RtopmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "rtopmargin", True))
        Me.RtopmarginTextBox.Location = New System.Drawing.Point(112, 259)
        Me.RtopmarginTextBox.MaxLength = 3
        Me.RtopmarginTextBox.Name = "RtopmarginTextBox"
        Me.RtopmarginTextBox.Size = New System.Drawing.Size(70, 20)
        Me.RtopmarginTextBox.TabIndex = 9
        '
        'RleftmarginTextBox
        '
        Me.RleftmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "rleftmargin", True))
        Me.RleftmarginTextBox.Location = New System.Drawing.Point(266, 262)
        Me.RleftmarginTextBox.MaxLength = 3
        Me.RleftmarginTextBox.Name = "RleftmarginTextBox"
        Me.RleftmarginTextBox.Size = New System.Drawing.Size(61, 20)
        Me.RleftmarginTextBox.TabIndex = 10
        '
        'ReptopmarginTextBox
        '
        Me.ReptopmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "reptopmargin", True))
        Me.ReptopmarginTextBox.Location = New System.Drawing.Point(112, 285)
        Me.ReptopmarginTextBox.MaxLength = 3
        Me.ReptopmarginTextBox.Name = "ReptopmarginTextBox"
        Me.ReptopmarginTextBox.Size = New System.Drawing.Size(70, 20)
        Me.ReptopmarginTextBox.TabIndex = 11
        '
        'RepleftmarginTextBox
        '
        Me.RepleftmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "repleftmargin", True))
        Me.RepleftmarginTextBox.Location = New System.Drawing.Point(266, 285)
        Me.RepleftmarginTextBox.MaxLength = 3
        Me.RepleftmarginTextBox.Name = "RepleftmarginTextBox"
        Me.RepleftmarginTextBox.Size = New System.Drawing.Size(61, 20)
        Me.RepleftmarginTextBox.TabIndex = 12
        '
        'RxtopmarginTextBox
        '
        Me.RxtopmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "rxtopmargin", True))
        Me.RxtopmarginTextBox.Location = New System.Drawing.Point(112, 311)
        Me.RxtopmarginTextBox.MaxLength = 3
        Me.RxtopmarginTextBox.Name = "RxtopmarginTextBox"
        Me.RxtopmarginTextBox.Size = New System.Drawing.Size(70, 20)
        Me.RxtopmarginTextBox.TabIndex = 13
        '
        'RxleftmarginTextBox
        '
        Me.RxleftmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "rxleftmargin", True))
        Me.RxleftmarginTextBox.Location = New System.Drawing.Point(266, 311)
        Me.RxleftmarginTextBox.MaxLength = 3
        Me.RxleftmarginTextBox.Name = "RxleftmarginTextBox"
        Me.RxleftmarginTextBox.Size = New System.Drawing.Size(61, 20)
        Me.RxleftmarginTextBox.TabIndex = 14
        '
        'LntopmarginTextBox
        '
        Me.LntopmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "lntopmargin", True))
        Me.LntopmarginTextBox.Location = New System.Drawing.Point(112, 337)
        Me.LntopmarginTextBox.MaxLength = 3
        Me.LntopmarginTextBox.Name = "LntopmarginTextBox"
        Me.LntopmarginTextBox.Size = New System.Drawing.Size(70, 20)
        Me.LntopmarginTextBox.TabIndex = 15
        '
        'LnleftmarginTextBox
        '
        Me.LnleftmarginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "lnleftmargin", True))
        Me.LnleftmarginTextBox.Location = New System.Drawing.Point(266, 337)
        Me.LnleftmarginTextBox.MaxLength = 3
        Me.LnleftmarginTextBox.Name = "LnleftmarginTextBox"
        Me.LnleftmarginTextBox.Size = New System.Drawing.Size(61, 20)
        Me.LnleftmarginTextBox.TabIndex = 16
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Button4.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(7, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(483, 43)
        Me.Button4.TabIndex = 125
        Me.Button4.Text = "Printing Setups"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'InumberTextBox
        '
        Me.InumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "inumber", True))
        Me.InumberTextBox.Location = New System.Drawing.Point(266, 207)
        Me.InumberTextBox.MaxLength = 5
        Me.InumberTextBox.Name = "InumberTextBox"
        Me.InumberTextBox.Size = New System.Drawing.Size(61, 20)
        Me.InumberTextBox.TabIndex = 5
        '
        'tpleftmargintextbox
        '
        Me.tpleftmargintextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "tpleftmargin", True))
        Me.tpleftmargintextbox.Location = New System.Drawing.Point(266, 365)
        Me.tpleftmargintextbox.MaxLength = 3
        Me.tpleftmargintextbox.Name = "tpleftmargintextbox"
        Me.tpleftmargintextbox.Size = New System.Drawing.Size(61, 20)
        Me.tpleftmargintextbox.TabIndex = 127
        '
        'tptopmargintextbox
        '
        Me.tptopmargintextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "tptopmargin", True))
        Me.tptopmargintextbox.Location = New System.Drawing.Point(112, 365)
        Me.tptopmargintextbox.MaxLength = 3
        Me.tptopmargintextbox.Name = "tptopmargintextbox"
        Me.tptopmargintextbox.Size = New System.Drawing.Size(70, 20)
        Me.tptopmargintextbox.TabIndex = 126
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Wheat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 412)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(479, 56)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "If the Invoice/Receipt/Prescription top margin is set as zero the clinic name and" & _
            " address will be printed as a header during invoice printing"
        '
        'geninfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 494)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.tpleftmargintextbox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.tptopmargintextbox)
        Me.Controls.Add(Me.InumberTextBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(LnleftmarginLabel)
        Me.Controls.Add(Me.LnleftmarginTextBox)
        Me.Controls.Add(LntopmarginLabel)
        Me.Controls.Add(Me.LntopmarginTextBox)
        Me.Controls.Add(RxleftmarginLabel)
        Me.Controls.Add(Me.RxleftmarginTextBox)
        Me.Controls.Add(RxtopmarginLabel)
        Me.Controls.Add(Me.RxtopmarginTextBox)
        Me.Controls.Add(RepleftmarginLabel)
        Me.Controls.Add(Me.RepleftmarginTextBox)
        Me.Controls.Add(ReptopmarginLabel)
        Me.Controls.Add(Me.ReptopmarginTextBox)
        Me.Controls.Add(RleftmarginLabel)
        Me.Controls.Add(Me.RleftmarginTextBox)
        Me.Controls.Add(RtopmarginLabel)
        Me.Controls.Add(Me.RtopmarginTextBox)
        Me.Controls.Add(IleftmarginLabel)
        Me.Controls.Add(Me.IleftmarginTextBox)
        Me.Controls.Add(ItopmarginLabel)
        Me.Controls.Add(Me.ItopmarginTextBox)
        Me.Controls.Add(RnumberLabel1)
        Me.Controls.Add(RnumberLabel)
        Me.Controls.Add(Me.RnumberTextBox)
        Me.Controls.Add(IseriesLabel)
        Me.Controls.Add(Me.IseriesTextBox)
        Me.Controls.Add(CpinLabel)
        Me.Controls.Add(Me.CpinTextBox)
        Me.Controls.Add(CcityLabel)
        Me.Controls.Add(Me.CcityTextBox)
        Me.Controls.Add(CaddressLabel)
        Me.Controls.Add(Me.CaddressTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(ClinicnameLabel)
        Me.Controls.Add(Me.ClinicnameTextBox)
        Me.Controls.Add(Me.Button5)
        Me.Name = "geninfo"
        Me.Text = "General Information"
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents SMSdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSdataTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClinicnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CaddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CcityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CpinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IseriesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItopmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IleftmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RtopmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RleftmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReptopmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RepleftmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RxtopmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RxleftmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LntopmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LnleftmarginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents InumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tpleftmargintextbox As System.Windows.Forms.TextBox
    Friend WithEvents tptopmargintextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
