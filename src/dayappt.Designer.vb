Partial Class dayappt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WindowsApplication1.dayappt))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.EMAILTextBox = New System.Windows.Forms.TextBox()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.MOBILETextBox = New System.Windows.Forms.TextBox()
        Me.nameListBox1 = New System.Windows.Forms.ListBox()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Chair2 = New System.Windows.Forms.GroupBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Chair1 = New System.Windows.Forms.GroupBox()
        Me.Chair3 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TSgroup = New System.Windows.Forms.GroupBox()
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DenapptDataSet = New WindowsApplication1.denapptDataSet()
        Me.DappointBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DappointTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.dappointTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager()
        Me.HolidaysTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.holidaysTableAdapter()
        Me.OpnameTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter()
        Me.SlotmasterTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter()
        Me.OpnameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlotmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HolidaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.SMSdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSdataTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Chair2.SuspendLayout()
        Me.Chair1.SuspendLayout()
        Me.Chair3.SuspendLayout()
        Me.TSgroup.SuspendLayout()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DappointBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.OrangeRed
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SandyBrown
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Goldenrod
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Olive
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.GreenYellow
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkSeaGreen
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Value = New Date(2012, 9, 19, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Linen
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.ForestGreen
        resources.ApplyResources(Me.Button49, "Button49")
        Me.Button49.Name = "Button49"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Turquoise
        resources.ApplyResources(Me.Button50, "Button50")
        Me.Button50.Name = "Button50"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.BlueViolet
        resources.ApplyResources(Me.Button51, "Button51")
        Me.Button51.Name = "Button51"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.MediumVioletRed
        resources.ApplyResources(Me.Button52, "Button52")
        Me.Button52.Name = "Button52"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Bisque
        resources.ApplyResources(Me.Button53, "Button53")
        Me.Button53.Name = "Button53"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox85.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox85, "TextBox85")
        Me.TextBox85.Name = "TextBox85"
        '
        'EMAILTextBox
        '
        Me.EMAILTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "emailid", True))
        resources.ApplyResources(Me.EMAILTextBox, "EMAILTextBox")
        Me.EMAILTextBox.Name = "EMAILTextBox"
        '
        'DpatientBindingSource
        '
        Me.DpatientBindingSource.DataMember = "dpatient"
        Me.DpatientBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MOBILETextBox
        '
        Me.MOBILETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "mobile", True))
        resources.ApplyResources(Me.MOBILETextBox, "MOBILETextBox")
        Me.MOBILETextBox.Name = "MOBILETextBox"
        '
        'nameListBox1
        '
        Me.nameListBox1.DataSource = Me.DpatientBindingSource
        Me.nameListBox1.DisplayMember = "pname"
        Me.nameListBox1.FormattingEnabled = True
        resources.ApplyResources(Me.nameListBox1, "nameListBox1")
        Me.nameListBox1.Name = "nameListBox1"
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.NavajoWhite
        resources.ApplyResources(Me.Button54, "Button54")
        Me.Button54.Name = "Button54"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.Button55, "Button55")
        Me.Button55.Name = "Button55"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.GreenYellow
        resources.ApplyResources(Me.Button57, "Button57")
        Me.Button57.Name = "Button57"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.LawnGreen
        resources.ApplyResources(Me.Button58, "Button58")
        Me.Button58.Name = "Button58"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button48, "Button48")
        Me.Button48.Name = "Button48"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button47, "Button47")
        Me.Button47.Name = "Button47"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button46, "Button46")
        Me.Button46.Name = "Button46"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button45, "Button45")
        Me.Button45.Name = "Button45"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button44, "Button44")
        Me.Button44.Name = "Button44"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button43, "Button43")
        Me.Button43.Name = "Button43"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button42, "Button42")
        Me.Button42.Name = "Button42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button41, "Button41")
        Me.Button41.Name = "Button41"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button40, "Button40")
        Me.Button40.Name = "Button40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button39, "Button39")
        Me.Button39.Name = "Button39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button38, "Button38")
        Me.Button38.Name = "Button38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button37, "Button37")
        Me.Button37.Name = "Button37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button36, "Button36")
        Me.Button36.Name = "Button36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button35, "Button35")
        Me.Button35.Name = "Button35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button34, "Button34")
        Me.Button34.Name = "Button34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button33, "Button33")
        Me.Button33.Name = "Button33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button32, "Button32")
        Me.Button32.Name = "Button32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button31, "Button31")
        Me.Button31.Name = "Button31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button30, "Button30")
        Me.Button30.Name = "Button30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button29, "Button29")
        Me.Button29.Name = "Button29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'TextBox44
        '
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.TextBox44.Name = "TextBox44"
        '
        'TextBox43
        '
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        '
        'TextBox42
        '
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        '
        'TextBox41
        '
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        '
        'TextBox40
        '
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        '
        'TextBox39
        '
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        '
        'TextBox38
        '
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        '
        'TextBox37
        '
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        '
        'TextBox36
        '
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        '
        'TextBox35
        '
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox34
        '
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        '
        'TextBox33
        '
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        '
        'TextBox32
        '
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox31
        '
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        '
        'TextBox30
        '
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        '
        'TextBox29
        '
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox28
        '
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox27
        '
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox79
        '
        resources.ApplyResources(Me.TextBox79, "TextBox79")
        Me.TextBox79.Name = "TextBox79"
        '
        'TextBox78
        '
        resources.ApplyResources(Me.TextBox78, "TextBox78")
        Me.TextBox78.Name = "TextBox78"
        '
        'TextBox69
        '
        resources.ApplyResources(Me.TextBox69, "TextBox69")
        Me.TextBox69.Name = "TextBox69"
        '
        'TextBox77
        '
        resources.ApplyResources(Me.TextBox77, "TextBox77")
        Me.TextBox77.Name = "TextBox77"
        '
        'TextBox76
        '
        resources.ApplyResources(Me.TextBox76, "TextBox76")
        Me.TextBox76.Name = "TextBox76"
        '
        'TextBox68
        '
        resources.ApplyResources(Me.TextBox68, "TextBox68")
        Me.TextBox68.Name = "TextBox68"
        '
        'TextBox75
        '
        resources.ApplyResources(Me.TextBox75, "TextBox75")
        Me.TextBox75.Name = "TextBox75"
        '
        'TextBox74
        '
        resources.ApplyResources(Me.TextBox74, "TextBox74")
        Me.TextBox74.Name = "TextBox74"
        '
        'TextBox67
        '
        resources.ApplyResources(Me.TextBox67, "TextBox67")
        Me.TextBox67.Name = "TextBox67"
        '
        'TextBox73
        '
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        Me.TextBox73.Name = "TextBox73"
        '
        'TextBox72
        '
        resources.ApplyResources(Me.TextBox72, "TextBox72")
        Me.TextBox72.Name = "TextBox72"
        '
        'TextBox66
        '
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        Me.TextBox66.Name = "TextBox66"
        '
        'TextBox71
        '
        resources.ApplyResources(Me.TextBox71, "TextBox71")
        Me.TextBox71.Name = "TextBox71"
        '
        'TextBox70
        '
        resources.ApplyResources(Me.TextBox70, "TextBox70")
        Me.TextBox70.Name = "TextBox70"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TextBox65, "TextBox65")
        Me.TextBox65.Name = "TextBox65"
        '
        'TextBox84
        '
        resources.ApplyResources(Me.TextBox84, "TextBox84")
        Me.TextBox84.Name = "TextBox84"
        '
        'TextBox83
        '
        resources.ApplyResources(Me.TextBox83, "TextBox83")
        Me.TextBox83.Name = "TextBox83"
        '
        'TextBox82
        '
        resources.ApplyResources(Me.TextBox82, "TextBox82")
        Me.TextBox82.Name = "TextBox82"
        '
        'TextBox81
        '
        resources.ApplyResources(Me.TextBox81, "TextBox81")
        Me.TextBox81.Name = "TextBox81"
        '
        'TextBox80
        '
        resources.ApplyResources(Me.TextBox80, "TextBox80")
        Me.TextBox80.Name = "TextBox80"
        '
        'Chair2
        '
        Me.Chair2.BackColor = System.Drawing.Color.PaleGreen
        Me.Chair2.Controls.Add(Me.TextBox57)
        Me.Chair2.Controls.Add(Me.TextBox58)
        Me.Chair2.Controls.Add(Me.TextBox59)
        Me.Chair2.Controls.Add(Me.TextBox60)
        Me.Chair2.Controls.Add(Me.TextBox61)
        Me.Chair2.Controls.Add(Me.TextBox62)
        Me.Chair2.Controls.Add(Me.TextBox63)
        Me.Chair2.Controls.Add(Me.TextBox64)
        Me.Chair2.Controls.Add(Me.TextBox56)
        Me.Chair2.Controls.Add(Me.TextBox55)
        Me.Chair2.Controls.Add(Me.TextBox54)
        Me.Chair2.Controls.Add(Me.TextBox53)
        Me.Chair2.Controls.Add(Me.TextBox52)
        Me.Chair2.Controls.Add(Me.TextBox51)
        Me.Chair2.Controls.Add(Me.TextBox49)
        Me.Chair2.Controls.Add(Me.TextBox48)
        Me.Chair2.Controls.Add(Me.TextBox47)
        Me.Chair2.Controls.Add(Me.TextBox46)
        Me.Chair2.Controls.Add(Me.TextBox50)
        Me.Chair2.Controls.Add(Me.TextBox45)
        resources.ApplyResources(Me.Chair2, "Chair2")
        Me.Chair2.Name = "Chair2"
        Me.Chair2.TabStop = False
        '
        'TextBox57
        '
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox57.Name = "TextBox57"
        '
        'TextBox58
        '
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.TextBox58.Name = "TextBox58"
        '
        'TextBox59
        '
        resources.ApplyResources(Me.TextBox59, "TextBox59")
        Me.TextBox59.Name = "TextBox59"
        '
        'TextBox60
        '
        resources.ApplyResources(Me.TextBox60, "TextBox60")
        Me.TextBox60.Name = "TextBox60"
        '
        'TextBox61
        '
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        Me.TextBox61.Name = "TextBox61"
        '
        'TextBox62
        '
        resources.ApplyResources(Me.TextBox62, "TextBox62")
        Me.TextBox62.Name = "TextBox62"
        '
        'TextBox63
        '
        resources.ApplyResources(Me.TextBox63, "TextBox63")
        Me.TextBox63.Name = "TextBox63"
        '
        'TextBox64
        '
        resources.ApplyResources(Me.TextBox64, "TextBox64")
        Me.TextBox64.Name = "TextBox64"
        '
        'TextBox56
        '
        resources.ApplyResources(Me.TextBox56, "TextBox56")
        Me.TextBox56.Name = "TextBox56"
        '
        'TextBox55
        '
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        Me.TextBox55.Name = "TextBox55"
        '
        'TextBox54
        '
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox54.Name = "TextBox54"
        '
        'TextBox53
        '
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        Me.TextBox53.Name = "TextBox53"
        '
        'TextBox52
        '
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.TextBox52.Name = "TextBox52"
        '
        'TextBox51
        '
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        '
        'TextBox49
        '
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.TextBox49.Name = "TextBox49"
        '
        'TextBox48
        '
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        '
        'TextBox47
        '
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        Me.TextBox47.Name = "TextBox47"
        '
        'TextBox46
        '
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
        '
        'TextBox50
        '
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.TextBox50.Name = "TextBox50"
        '
        'TextBox45
        '
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.TextBox45.Name = "TextBox45"
        '
        'Chair1
        '
        Me.Chair1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Chair1.Controls.Add(Me.TextBox30)
        Me.Chair1.Controls.Add(Me.TextBox44)
        Me.Chair1.Controls.Add(Me.TextBox25)
        Me.Chair1.Controls.Add(Me.TextBox43)
        Me.Chair1.Controls.Add(Me.TextBox42)
        Me.Chair1.Controls.Add(Me.TextBox41)
        Me.Chair1.Controls.Add(Me.TextBox40)
        Me.Chair1.Controls.Add(Me.TextBox26)
        Me.Chair1.Controls.Add(Me.TextBox39)
        Me.Chair1.Controls.Add(Me.TextBox38)
        Me.Chair1.Controls.Add(Me.TextBox37)
        Me.Chair1.Controls.Add(Me.TextBox36)
        Me.Chair1.Controls.Add(Me.TextBox27)
        Me.Chair1.Controls.Add(Me.TextBox35)
        Me.Chair1.Controls.Add(Me.TextBox34)
        Me.Chair1.Controls.Add(Me.TextBox33)
        Me.Chair1.Controls.Add(Me.TextBox32)
        Me.Chair1.Controls.Add(Me.TextBox31)
        Me.Chair1.Controls.Add(Me.TextBox28)
        Me.Chair1.Controls.Add(Me.TextBox29)
        resources.ApplyResources(Me.Chair1, "Chair1")
        Me.Chair1.Name = "Chair1"
        Me.Chair1.TabStop = False
        '
        'Chair3
        '
        Me.Chair3.BackColor = System.Drawing.Color.PeachPuff
        Me.Chair3.Controls.Add(Me.TextBox5)
        Me.Chair3.Controls.Add(Me.TextBox80)
        Me.Chair3.Controls.Add(Me.TextBox81)
        Me.Chair3.Controls.Add(Me.TextBox82)
        Me.Chair3.Controls.Add(Me.TextBox83)
        Me.Chair3.Controls.Add(Me.TextBox84)
        Me.Chair3.Controls.Add(Me.TextBox77)
        Me.Chair3.Controls.Add(Me.TextBox78)
        Me.Chair3.Controls.Add(Me.TextBox79)
        Me.Chair3.Controls.Add(Me.TextBox76)
        Me.Chair3.Controls.Add(Me.TextBox75)
        Me.Chair3.Controls.Add(Me.TextBox74)
        Me.Chair3.Controls.Add(Me.TextBox73)
        Me.Chair3.Controls.Add(Me.TextBox72)
        Me.Chair3.Controls.Add(Me.TextBox71)
        Me.Chair3.Controls.Add(Me.TextBox70)
        Me.Chair3.Controls.Add(Me.TextBox69)
        Me.Chair3.Controls.Add(Me.TextBox68)
        Me.Chair3.Controls.Add(Me.TextBox67)
        Me.Chair3.Controls.Add(Me.TextBox66)
        Me.Chair3.Controls.Add(Me.TextBox65)
        resources.ApplyResources(Me.Chair3, "Chair3")
        Me.Chair3.Name = "Chair3"
        Me.Chair3.TabStop = False
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'TSgroup
        '
        Me.TSgroup.Controls.Add(Me.Button48)
        Me.TSgroup.Controls.Add(Me.Button47)
        Me.TSgroup.Controls.Add(Me.Button46)
        Me.TSgroup.Controls.Add(Me.Button29)
        Me.TSgroup.Controls.Add(Me.Button45)
        Me.TSgroup.Controls.Add(Me.Button30)
        Me.TSgroup.Controls.Add(Me.Button44)
        Me.TSgroup.Controls.Add(Me.Button31)
        Me.TSgroup.Controls.Add(Me.Button43)
        Me.TSgroup.Controls.Add(Me.Button32)
        Me.TSgroup.Controls.Add(Me.Button42)
        Me.TSgroup.Controls.Add(Me.Button41)
        Me.TSgroup.Controls.Add(Me.Button33)
        Me.TSgroup.Controls.Add(Me.Button40)
        Me.TSgroup.Controls.Add(Me.Button34)
        Me.TSgroup.Controls.Add(Me.Button39)
        Me.TSgroup.Controls.Add(Me.Button35)
        Me.TSgroup.Controls.Add(Me.Button38)
        Me.TSgroup.Controls.Add(Me.Button36)
        Me.TSgroup.Controls.Add(Me.Button37)
        resources.ApplyResources(Me.TSgroup, "TSgroup")
        Me.TSgroup.Name = "TSgroup"
        Me.TSgroup.TabStop = False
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
        Me.TableAdapterManager.dfamilyTableAdapter = Nothing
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
        'DenapptDataSet
        '
        Me.DenapptDataSet.DataSetName = "denapptDataSet"
        Me.DenapptDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DappointBindingSource
        '
        Me.DappointBindingSource.DataMember = "dappoint"
        Me.DappointBindingSource.DataSource = Me.DenapptDataSet
        '
        'DappointTableAdapter
        '
        Me.DappointTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.dappointTableAdapter = Me.DappointTableAdapter
        Me.TableAdapterManager1.holidaysTableAdapter = Me.HolidaysTableAdapter
        Me.TableAdapterManager1.opnameTableAdapter = Me.OpnameTableAdapter
        Me.TableAdapterManager1.slotmasterTableAdapter = Me.SlotmasterTableAdapter
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HolidaysTableAdapter
        '
        Me.HolidaysTableAdapter.ClearBeforeFill = True
        '
        'OpnameTableAdapter
        '
        Me.OpnameTableAdapter.ClearBeforeFill = True
        '
        'SlotmasterTableAdapter
        '
        Me.SlotmasterTableAdapter.ClearBeforeFill = True
        '
        'OpnameBindingSource
        '
        Me.OpnameBindingSource.DataMember = "opname"
        Me.OpnameBindingSource.DataSource = Me.DenapptDataSet
        '
        'SlotmasterBindingSource
        '
        Me.SlotmasterBindingSource.DataMember = "slotmaster"
        Me.SlotmasterBindingSource.DataSource = Me.DenapptDataSet
        '
        'HolidaysBindingSource
        '
        Me.HolidaysBindingSource.DataMember = "holidays"
        Me.HolidaysBindingSource.DataSource = Me.DenapptDataSet
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Moccasin
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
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
        'dayappt
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.TSgroup)
        Me.Controls.Add(Me.Chair3)
        Me.Controls.Add(Me.Chair1)
        Me.Controls.Add(Me.Chair2)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.nameListBox1)
        Me.Controls.Add(Me.MOBILETextBox)
        Me.Controls.Add(Me.EMAILTextBox)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Name = "dayappt"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Chair2.ResumeLayout(False)
        Me.Chair2.PerformLayout()
        Me.Chair1.ResumeLayout(False)
        Me.Chair1.PerformLayout()
        Me.Chair3.ResumeLayout(False)
        Me.Chair3.PerformLayout()
        Me.TSgroup.ResumeLayout(False)
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DappointBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
