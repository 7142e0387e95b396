<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doctordiary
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
        Me.TSgroup = New System.Windows.Forms.GroupBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DenapptDataSet = New WindowsApplication1.denapptDataSet()
        Me.DappointBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DappointTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.dappointTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager()
        Me.SlotmasterTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter()
        Me.SlotmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Group1 = New System.Windows.Forms.GroupBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TSgroup.SuspendLayout()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DappointBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TSgroup.Location = New System.Drawing.Point(35, 82)
        Me.TSgroup.Name = "TSgroup"
        Me.TSgroup.Size = New System.Drawing.Size(94, 590)
        Me.TSgroup.TabIndex = 88
        Me.TSgroup.TabStop = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Silver
        Me.Button48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button48.Location = New System.Drawing.Point(4, 26)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(75, 28)
        Me.Button48.TabIndex = 14
        Me.Button48.Text = "Button48"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Silver
        Me.Button47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button47.Location = New System.Drawing.Point(4, 54)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(75, 28)
        Me.Button47.TabIndex = 20
        Me.Button47.Text = "Button47"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Silver
        Me.Button46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button46.Location = New System.Drawing.Point(4, 82)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(75, 28)
        Me.Button46.TabIndex = 19
        Me.Button46.Text = "Button46"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Silver
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(4, 558)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 28)
        Me.Button29.TabIndex = 24
        Me.Button29.Text = "Button29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Silver
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(4, 110)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(75, 28)
        Me.Button45.TabIndex = 18
        Me.Button45.Text = "Button45"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Silver
        Me.Button30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button30.Location = New System.Drawing.Point(4, 530)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 28)
        Me.Button30.TabIndex = 25
        Me.Button30.Text = "Button30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Silver
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(4, 138)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(75, 28)
        Me.Button44.TabIndex = 17
        Me.Button44.Text = "Button44"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Silver
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(4, 502)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 28)
        Me.Button31.TabIndex = 25
        Me.Button31.Text = "Button31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Silver
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(4, 166)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(75, 28)
        Me.Button43.TabIndex = 15
        Me.Button43.Text = "Button43"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Silver
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(4, 474)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 28)
        Me.Button32.TabIndex = 24
        Me.Button32.Text = "Button32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Silver
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(4, 194)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(75, 28)
        Me.Button42.TabIndex = 16
        Me.Button42.Text = "Button42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Silver
        Me.Button41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button41.Location = New System.Drawing.Point(4, 222)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 28)
        Me.Button41.TabIndex = 16
        Me.Button41.Text = "Button41"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Silver
        Me.Button33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button33.Location = New System.Drawing.Point(4, 446)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 28)
        Me.Button33.TabIndex = 22
        Me.Button33.Text = "Buton33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Silver
        Me.Button40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button40.Location = New System.Drawing.Point(4, 250)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 28)
        Me.Button40.TabIndex = 15
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Silver
        Me.Button34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button34.Location = New System.Drawing.Point(4, 418)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 28)
        Me.Button34.TabIndex = 23
        Me.Button34.Text = "Buton34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Silver
        Me.Button39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button39.Location = New System.Drawing.Point(4, 278)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(75, 28)
        Me.Button39.TabIndex = 17
        Me.Button39.Text = "Button39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Silver
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(4, 390)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 28)
        Me.Button35.TabIndex = 19
        Me.Button35.Text = "Button35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Silver
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(4, 306)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 28)
        Me.Button38.TabIndex = 21
        Me.Button38.Text = "Button38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Silver
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(4, 362)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 28)
        Me.Button36.TabIndex = 20
        Me.Button36.Text = "Button36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Silver
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(4, 334)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(75, 28)
        Me.Button37.TabIndex = 18
        Me.Button37.Text = "Button37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.PeachPuff
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(176, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(438, 33)
        Me.Label6.TabIndex = 89
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseWaitCursor = True
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.LawnGreen
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button58.Location = New System.Drawing.Point(107, 62)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(44, 23)
        Me.Button58.TabIndex = 93
        Me.Button58.Text = ">>>"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.GreenYellow
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button57.Location = New System.Drawing.Point(16, 63)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(44, 23)
        Me.Button57.TabIndex = 92
        Me.Button57.Text = "<<<"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(16, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 20)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Dayofweek"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(16, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(138, 20)
        Me.DateTimePicker1.TabIndex = 90
        Me.DateTimePicker1.Value = New Date(2012, 10, 8, 0, 0, 0, 0)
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dappointTableAdapter = Me.DappointTableAdapter
        Me.TableAdapterManager.holidaysTableAdapter = Nothing
        Me.TableAdapterManager.opnameTableAdapter = Nothing
        Me.TableAdapterManager.slotmasterTableAdapter = Me.SlotmasterTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SlotmasterTableAdapter
        '
        Me.SlotmasterTableAdapter.ClearBeforeFill = True
        '
        'SlotmasterBindingSource
        '
        Me.SlotmasterBindingSource.DataMember = "slotmaster"
        Me.SlotmasterBindingSource.DataSource = Me.DenapptDataSet
        '
        'Group1
        '
        Me.Group1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Group1.Controls.Add(Me.TextBox30)
        Me.Group1.Controls.Add(Me.TextBox44)
        Me.Group1.Controls.Add(Me.TextBox25)
        Me.Group1.Controls.Add(Me.TextBox43)
        Me.Group1.Controls.Add(Me.TextBox42)
        Me.Group1.Controls.Add(Me.TextBox41)
        Me.Group1.Controls.Add(Me.TextBox40)
        Me.Group1.Controls.Add(Me.TextBox26)
        Me.Group1.Controls.Add(Me.TextBox39)
        Me.Group1.Controls.Add(Me.TextBox38)
        Me.Group1.Controls.Add(Me.TextBox37)
        Me.Group1.Controls.Add(Me.TextBox36)
        Me.Group1.Controls.Add(Me.TextBox27)
        Me.Group1.Controls.Add(Me.TextBox35)
        Me.Group1.Controls.Add(Me.TextBox34)
        Me.Group1.Controls.Add(Me.TextBox33)
        Me.Group1.Controls.Add(Me.TextBox32)
        Me.Group1.Controls.Add(Me.TextBox31)
        Me.Group1.Controls.Add(Me.TextBox28)
        Me.Group1.Controls.Add(Me.TextBox29)
        Me.Group1.Location = New System.Drawing.Point(192, 102)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(422, 566)
        Me.Group1.TabIndex = 94
        Me.Group1.TabStop = False
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(10, 395)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(394, 30)
        Me.TextBox30.TabIndex = 14
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox44.Location = New System.Drawing.Point(10, 5)
        Me.TextBox44.Multiline = True
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(394, 30)
        Me.TextBox44.TabIndex = 0
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(10, 535)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(394, 30)
        Me.TextBox25.TabIndex = 19
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(10, 33)
        Me.TextBox43.Multiline = True
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(394, 30)
        Me.TextBox43.TabIndex = 1
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(10, 61)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(394, 30)
        Me.TextBox42.TabIndex = 2
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(10, 89)
        Me.TextBox41.Multiline = True
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(394, 30)
        Me.TextBox41.TabIndex = 3
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(10, 117)
        Me.TextBox40.Multiline = True
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(394, 30)
        Me.TextBox40.TabIndex = 4
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(10, 507)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(394, 30)
        Me.TextBox26.TabIndex = 18
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(10, 145)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(394, 30)
        Me.TextBox39.TabIndex = 5
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(10, 173)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(394, 30)
        Me.TextBox38.TabIndex = 6
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(10, 201)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(394, 30)
        Me.TextBox37.TabIndex = 7
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(10, 229)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(394, 30)
        Me.TextBox36.TabIndex = 8
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(10, 479)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(394, 30)
        Me.TextBox27.TabIndex = 17
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(10, 257)
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(394, 30)
        Me.TextBox35.TabIndex = 9
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(10, 283)
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(394, 30)
        Me.TextBox34.TabIndex = 10
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(10, 311)
        Me.TextBox33.Multiline = True
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(394, 30)
        Me.TextBox33.TabIndex = 11
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(10, 339)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(394, 30)
        Me.TextBox32.TabIndex = 12
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(10, 367)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(394, 30)
        Me.TextBox31.TabIndex = 13
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(10, 451)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(394, 30)
        Me.TextBox28.TabIndex = 16
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(10, 423)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(394, 30)
        Me.TextBox29.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(192, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 33)
        Me.Button1.TabIndex = 95
        Me.Button1.Text = "Block Entire Day"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox1.Location = New System.Drawing.Point(334, 62)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 30)
        Me.TextBox1.TabIndex = 96
        '
        'doctordiary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 742)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Group1)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TSgroup)
        Me.Name = "doctordiary"
        Me.Text = "Doctors Schedule"
        Me.TSgroup.ResumeLayout(False)
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DappointBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group1.ResumeLayout(False)
        Me.Group1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TSgroup As System.Windows.Forms.GroupBox
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DenapptDataSet As WindowsApplication1.denapptDataSet
    Friend WithEvents DappointBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DappointTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.dappointTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SlotmasterTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter
    Friend WithEvents SlotmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Group1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
