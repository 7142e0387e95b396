<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dispchart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dispchart))
        Me.PnameTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button038 = New System.Windows.Forms.Button()
        Me.Button037 = New System.Windows.Forms.Button()
        Me.Button036 = New System.Windows.Forms.Button()
        Me.Button048 = New System.Windows.Forms.Button()
        Me.Button047 = New System.Windows.Forms.Button()
        Me.Button046 = New System.Windows.Forms.Button()
        Me.Button034 = New System.Windows.Forms.Button()
        Me.Button035 = New System.Windows.Forms.Button()
        Me.Button045 = New System.Windows.Forms.Button()
        Me.Button044 = New System.Windows.Forms.Button()
        Me.Button033 = New System.Windows.Forms.Button()
        Me.Button043 = New System.Windows.Forms.Button()
        Me.Button031 = New System.Windows.Forms.Button()
        Me.Button032 = New System.Windows.Forms.Button()
        Me.Button042 = New System.Windows.Forms.Button()
        Me.Button041 = New System.Windows.Forms.Button()
        Me.Button026 = New System.Windows.Forms.Button()
        Me.Button027 = New System.Windows.Forms.Button()
        Me.Button028 = New System.Windows.Forms.Button()
        Me.Button018 = New System.Windows.Forms.Button()
        Me.Button017 = New System.Windows.Forms.Button()
        Me.Button016 = New System.Windows.Forms.Button()
        Me.Button025 = New System.Windows.Forms.Button()
        Me.Button024 = New System.Windows.Forms.Button()
        Me.Button015 = New System.Windows.Forms.Button()
        Me.Button014 = New System.Windows.Forms.Button()
        Me.Button023 = New System.Windows.Forms.Button()
        Me.Button013 = New System.Windows.Forms.Button()
        Me.Button012 = New System.Windows.Forms.Button()
        Me.Button022 = New System.Windows.Forms.Button()
        Me.Button011 = New System.Windows.Forms.Button()
        Me.Button021 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.ChartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChartTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.chartTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter()
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnameTextBox
        '
        Me.PnameTextBox.BackColor = System.Drawing.Color.Khaki
        Me.PnameTextBox.Enabled = False
        Me.PnameTextBox.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnameTextBox.Location = New System.Drawing.Point(6, 12)
        Me.PnameTextBox.Name = "PnameTextBox"
        Me.PnameTextBox.Size = New System.Drawing.Size(746, 26)
        Me.PnameTextBox.TabIndex = 3
        Me.PnameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Enabled = False
        Me.PictureBox3.Location = New System.Drawing.Point(377, 44)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 340)
        Me.PictureBox3.TabIndex = 258
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Location = New System.Drawing.Point(6, 209)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(743, 10)
        Me.PictureBox2.TabIndex = 257
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Enabled = False
        Me.PictureBox4.Location = New System.Drawing.Point(6, 44)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(742, 340)
        Me.PictureBox4.TabIndex = 259
        Me.PictureBox4.TabStop = False
        '
        'Button038
        '
        Me.Button038.AllowDrop = True
        Me.Button038.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button038.BackColor = System.Drawing.Color.Transparent
        Me.Button038.BackgroundImage = CType(resources.GetObject("Button038.BackgroundImage"), System.Drawing.Image)
        Me.Button038.FlatAppearance.BorderSize = 0
        Me.Button038.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button038.Location = New System.Drawing.Point(681, 224)
        Me.Button038.Name = "Button038"
        Me.Button038.Size = New System.Drawing.Size(40, 40)
        Me.Button038.TabIndex = 323
        Me.Button038.UseVisualStyleBackColor = False
        '
        'Button037
        '
        Me.Button037.AllowDrop = True
        Me.Button037.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button037.BackColor = System.Drawing.Color.Transparent
        Me.Button037.BackgroundImage = CType(resources.GetObject("Button037.BackgroundImage"), System.Drawing.Image)
        Me.Button037.FlatAppearance.BorderSize = 0
        Me.Button037.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button037.Location = New System.Drawing.Point(636, 224)
        Me.Button037.Name = "Button037"
        Me.Button037.Size = New System.Drawing.Size(40, 40)
        Me.Button037.TabIndex = 322
        Me.Button037.UseVisualStyleBackColor = False
        '
        'Button036
        '
        Me.Button036.AllowDrop = True
        Me.Button036.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button036.BackColor = System.Drawing.Color.Transparent
        Me.Button036.BackgroundImage = CType(resources.GetObject("Button036.BackgroundImage"), System.Drawing.Image)
        Me.Button036.FlatAppearance.BorderSize = 0
        Me.Button036.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button036.Location = New System.Drawing.Point(591, 224)
        Me.Button036.Name = "Button036"
        Me.Button036.Size = New System.Drawing.Size(40, 40)
        Me.Button036.TabIndex = 321
        Me.Button036.UseVisualStyleBackColor = False
        '
        'Button048
        '
        Me.Button048.AllowDrop = True
        Me.Button048.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button048.BackColor = System.Drawing.Color.Transparent
        Me.Button048.BackgroundImage = CType(resources.GetObject("Button048.BackgroundImage"), System.Drawing.Image)
        Me.Button048.FlatAppearance.BorderSize = 0
        Me.Button048.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button048.Location = New System.Drawing.Point(30, 224)
        Me.Button048.Name = "Button048"
        Me.Button048.Size = New System.Drawing.Size(40, 40)
        Me.Button048.TabIndex = 320
        Me.Button048.UseVisualStyleBackColor = False
        '
        'Button047
        '
        Me.Button047.AllowDrop = True
        Me.Button047.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button047.BackColor = System.Drawing.Color.Transparent
        Me.Button047.BackgroundImage = CType(resources.GetObject("Button047.BackgroundImage"), System.Drawing.Image)
        Me.Button047.FlatAppearance.BorderSize = 0
        Me.Button047.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button047.Location = New System.Drawing.Point(75, 224)
        Me.Button047.Name = "Button047"
        Me.Button047.Size = New System.Drawing.Size(40, 40)
        Me.Button047.TabIndex = 319
        Me.Button047.UseVisualStyleBackColor = False
        '
        'Button046
        '
        Me.Button046.AllowDrop = True
        Me.Button046.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button046.BackColor = System.Drawing.Color.Transparent
        Me.Button046.BackgroundImage = CType(resources.GetObject("Button046.BackgroundImage"), System.Drawing.Image)
        Me.Button046.FlatAppearance.BorderSize = 0
        Me.Button046.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button046.Location = New System.Drawing.Point(120, 224)
        Me.Button046.Name = "Button046"
        Me.Button046.Size = New System.Drawing.Size(40, 40)
        Me.Button046.TabIndex = 318
        Me.Button046.UseVisualStyleBackColor = False
        '
        'Button034
        '
        Me.Button034.AllowDrop = True
        Me.Button034.BackColor = System.Drawing.Color.Transparent
        Me.Button034.BackgroundImage = CType(resources.GetObject("Button034.BackgroundImage"), System.Drawing.Image)
        Me.Button034.FlatAppearance.BorderSize = 0
        Me.Button034.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button034.Location = New System.Drawing.Point(510, 224)
        Me.Button034.Name = "Button034"
        Me.Button034.Size = New System.Drawing.Size(40, 40)
        Me.Button034.TabIndex = 317
        Me.Button034.UseVisualStyleBackColor = False
        '
        'Button035
        '
        Me.Button035.AllowDrop = True
        Me.Button035.BackColor = System.Drawing.Color.Transparent
        Me.Button035.BackgroundImage = CType(resources.GetObject("Button035.BackgroundImage"), System.Drawing.Image)
        Me.Button035.FlatAppearance.BorderSize = 0
        Me.Button035.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button035.Location = New System.Drawing.Point(552, 224)
        Me.Button035.Name = "Button035"
        Me.Button035.Size = New System.Drawing.Size(40, 40)
        Me.Button035.TabIndex = 316
        Me.Button035.UseVisualStyleBackColor = False
        '
        'Button045
        '
        Me.Button045.AllowDrop = True
        Me.Button045.BackColor = System.Drawing.Color.Transparent
        Me.Button045.BackgroundImage = CType(resources.GetObject("Button045.BackgroundImage"), System.Drawing.Image)
        Me.Button045.FlatAppearance.BorderSize = 0
        Me.Button045.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button045.Location = New System.Drawing.Point(161, 224)
        Me.Button045.Name = "Button045"
        Me.Button045.Size = New System.Drawing.Size(40, 40)
        Me.Button045.TabIndex = 315
        Me.Button045.UseVisualStyleBackColor = False
        '
        'Button044
        '
        Me.Button044.AllowDrop = True
        Me.Button044.BackColor = System.Drawing.Color.Transparent
        Me.Button044.BackgroundImage = CType(resources.GetObject("Button044.BackgroundImage"), System.Drawing.Image)
        Me.Button044.FlatAppearance.BorderSize = 0
        Me.Button044.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button044.Location = New System.Drawing.Point(205, 223)
        Me.Button044.Name = "Button044"
        Me.Button044.Size = New System.Drawing.Size(40, 40)
        Me.Button044.TabIndex = 314
        Me.Button044.UseVisualStyleBackColor = False
        '
        'Button033
        '
        Me.Button033.AllowDrop = True
        Me.Button033.BackColor = System.Drawing.Color.Transparent
        Me.Button033.BackgroundImage = CType(resources.GetObject("Button033.BackgroundImage"), System.Drawing.Image)
        Me.Button033.FlatAppearance.BorderSize = 0
        Me.Button033.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button033.Location = New System.Drawing.Point(475, 222)
        Me.Button033.Name = "Button033"
        Me.Button033.Size = New System.Drawing.Size(40, 40)
        Me.Button033.TabIndex = 313
        Me.Button033.UseVisualStyleBackColor = False
        '
        'Button043
        '
        Me.Button043.AllowDrop = True
        Me.Button043.BackColor = System.Drawing.Color.Transparent
        Me.Button043.BackgroundImage = CType(resources.GetObject("Button043.BackgroundImage"), System.Drawing.Image)
        Me.Button043.FlatAppearance.BorderSize = 0
        Me.Button043.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button043.Location = New System.Drawing.Point(248, 224)
        Me.Button043.Name = "Button043"
        Me.Button043.Size = New System.Drawing.Size(40, 40)
        Me.Button043.TabIndex = 312
        Me.Button043.UseVisualStyleBackColor = False
        '
        'Button031
        '
        Me.Button031.AllowDrop = True
        Me.Button031.BackColor = System.Drawing.Color.Transparent
        Me.Button031.BackgroundImage = CType(resources.GetObject("Button031.BackgroundImage"), System.Drawing.Image)
        Me.Button031.FlatAppearance.BorderSize = 0
        Me.Button031.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button031.Location = New System.Drawing.Point(393, 223)
        Me.Button031.Name = "Button031"
        Me.Button031.Size = New System.Drawing.Size(40, 40)
        Me.Button031.TabIndex = 311
        Me.Button031.UseVisualStyleBackColor = False
        '
        'Button032
        '
        Me.Button032.AllowDrop = True
        Me.Button032.BackColor = System.Drawing.Color.Transparent
        Me.Button032.BackgroundImage = CType(resources.GetObject("Button032.BackgroundImage"), System.Drawing.Image)
        Me.Button032.FlatAppearance.BorderSize = 0
        Me.Button032.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button032.Location = New System.Drawing.Point(434, 222)
        Me.Button032.Name = "Button032"
        Me.Button032.Size = New System.Drawing.Size(40, 40)
        Me.Button032.TabIndex = 310
        Me.Button032.UseVisualStyleBackColor = False
        '
        'Button042
        '
        Me.Button042.AllowDrop = True
        Me.Button042.BackColor = System.Drawing.Color.Transparent
        Me.Button042.BackgroundImage = CType(resources.GetObject("Button042.BackgroundImage"), System.Drawing.Image)
        Me.Button042.FlatAppearance.BorderSize = 0
        Me.Button042.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button042.Location = New System.Drawing.Point(289, 224)
        Me.Button042.Name = "Button042"
        Me.Button042.Size = New System.Drawing.Size(40, 40)
        Me.Button042.TabIndex = 309
        Me.Button042.UseVisualStyleBackColor = False
        '
        'Button041
        '
        Me.Button041.AllowDrop = True
        Me.Button041.BackColor = System.Drawing.Color.Transparent
        Me.Button041.BackgroundImage = CType(resources.GetObject("Button041.BackgroundImage"), System.Drawing.Image)
        Me.Button041.FlatAppearance.BorderSize = 0
        Me.Button041.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button041.Location = New System.Drawing.Point(330, 223)
        Me.Button041.Name = "Button041"
        Me.Button041.Size = New System.Drawing.Size(40, 40)
        Me.Button041.TabIndex = 308
        Me.Button041.UseVisualStyleBackColor = False
        '
        'Button026
        '
        Me.Button026.AllowDrop = True
        Me.Button026.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button026.BackColor = System.Drawing.Color.Transparent
        Me.Button026.BackgroundImage = CType(resources.GetObject("Button026.BackgroundImage"), System.Drawing.Image)
        Me.Button026.FlatAppearance.BorderSize = 0
        Me.Button026.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button026.Location = New System.Drawing.Point(595, 163)
        Me.Button026.Name = "Button026"
        Me.Button026.Size = New System.Drawing.Size(40, 40)
        Me.Button026.TabIndex = 307
        Me.Button026.UseVisualStyleBackColor = False
        '
        'Button027
        '
        Me.Button027.AllowDrop = True
        Me.Button027.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button027.BackColor = System.Drawing.Color.Transparent
        Me.Button027.BackgroundImage = CType(resources.GetObject("Button027.BackgroundImage"), System.Drawing.Image)
        Me.Button027.FlatAppearance.BorderSize = 0
        Me.Button027.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button027.Location = New System.Drawing.Point(640, 163)
        Me.Button027.Name = "Button027"
        Me.Button027.Size = New System.Drawing.Size(40, 40)
        Me.Button027.TabIndex = 306
        Me.Button027.UseVisualStyleBackColor = False
        '
        'Button028
        '
        Me.Button028.AllowDrop = True
        Me.Button028.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button028.BackColor = System.Drawing.Color.Transparent
        Me.Button028.BackgroundImage = CType(resources.GetObject("Button028.BackgroundImage"), System.Drawing.Image)
        Me.Button028.FlatAppearance.BorderSize = 0
        Me.Button028.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button028.Location = New System.Drawing.Point(685, 163)
        Me.Button028.Name = "Button028"
        Me.Button028.Size = New System.Drawing.Size(40, 40)
        Me.Button028.TabIndex = 305
        Me.Button028.UseVisualStyleBackColor = False
        '
        'Button018
        '
        Me.Button018.AllowDrop = True
        Me.Button018.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button018.BackColor = System.Drawing.Color.Transparent
        Me.Button018.BackgroundImage = CType(resources.GetObject("Button018.BackgroundImage"), System.Drawing.Image)
        Me.Button018.FlatAppearance.BorderSize = 0
        Me.Button018.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button018.Location = New System.Drawing.Point(30, 163)
        Me.Button018.Name = "Button018"
        Me.Button018.Size = New System.Drawing.Size(40, 40)
        Me.Button018.TabIndex = 304
        Me.Button018.UseVisualStyleBackColor = False
        '
        'Button017
        '
        Me.Button017.AllowDrop = True
        Me.Button017.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button017.BackColor = System.Drawing.Color.Transparent
        Me.Button017.BackgroundImage = CType(resources.GetObject("Button017.BackgroundImage"), System.Drawing.Image)
        Me.Button017.FlatAppearance.BorderSize = 0
        Me.Button017.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button017.Location = New System.Drawing.Point(75, 163)
        Me.Button017.Name = "Button017"
        Me.Button017.Size = New System.Drawing.Size(40, 40)
        Me.Button017.TabIndex = 303
        Me.Button017.UseVisualStyleBackColor = False
        '
        'Button016
        '
        Me.Button016.AllowDrop = True
        Me.Button016.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button016.BackColor = System.Drawing.Color.Transparent
        Me.Button016.BackgroundImage = CType(resources.GetObject("Button016.BackgroundImage"), System.Drawing.Image)
        Me.Button016.FlatAppearance.BorderSize = 0
        Me.Button016.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button016.Location = New System.Drawing.Point(120, 163)
        Me.Button016.Name = "Button016"
        Me.Button016.Size = New System.Drawing.Size(40, 40)
        Me.Button016.TabIndex = 302
        Me.Button016.UseVisualStyleBackColor = False
        '
        'Button025
        '
        Me.Button025.AllowDrop = True
        Me.Button025.BackColor = System.Drawing.Color.Transparent
        Me.Button025.BackgroundImage = CType(resources.GetObject("Button025.BackgroundImage"), System.Drawing.Image)
        Me.Button025.FlatAppearance.BorderSize = 0
        Me.Button025.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button025.Location = New System.Drawing.Point(550, 163)
        Me.Button025.Name = "Button025"
        Me.Button025.Size = New System.Drawing.Size(40, 40)
        Me.Button025.TabIndex = 301
        Me.Button025.UseVisualStyleBackColor = False
        '
        'Button024
        '
        Me.Button024.AllowDrop = True
        Me.Button024.BackColor = System.Drawing.Color.Transparent
        Me.Button024.BackgroundImage = CType(resources.GetObject("Button024.BackgroundImage"), System.Drawing.Image)
        Me.Button024.FlatAppearance.BorderSize = 0
        Me.Button024.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button024.Location = New System.Drawing.Point(510, 163)
        Me.Button024.Name = "Button024"
        Me.Button024.Size = New System.Drawing.Size(40, 40)
        Me.Button024.TabIndex = 300
        Me.Button024.UseVisualStyleBackColor = False
        '
        'Button015
        '
        Me.Button015.AllowDrop = True
        Me.Button015.BackColor = System.Drawing.Color.Transparent
        Me.Button015.BackgroundImage = CType(resources.GetObject("Button015.BackgroundImage"), System.Drawing.Image)
        Me.Button015.FlatAppearance.BorderSize = 0
        Me.Button015.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button015.Location = New System.Drawing.Point(166, 163)
        Me.Button015.Name = "Button015"
        Me.Button015.Size = New System.Drawing.Size(40, 40)
        Me.Button015.TabIndex = 299
        Me.Button015.UseVisualStyleBackColor = False
        '
        'Button014
        '
        Me.Button014.AllowDrop = True
        Me.Button014.BackColor = System.Drawing.Color.Transparent
        Me.Button014.BackgroundImage = CType(resources.GetObject("Button014.BackgroundImage"), System.Drawing.Image)
        Me.Button014.FlatAppearance.BorderSize = 0
        Me.Button014.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button014.Location = New System.Drawing.Point(205, 163)
        Me.Button014.Name = "Button014"
        Me.Button014.Size = New System.Drawing.Size(40, 40)
        Me.Button014.TabIndex = 298
        Me.Button014.UseVisualStyleBackColor = False
        '
        'Button023
        '
        Me.Button023.AllowDrop = True
        Me.Button023.BackColor = System.Drawing.Color.Transparent
        Me.Button023.BackgroundImage = CType(resources.GetObject("Button023.BackgroundImage"), System.Drawing.Image)
        Me.Button023.FlatAppearance.BorderSize = 0
        Me.Button023.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button023.Location = New System.Drawing.Point(470, 163)
        Me.Button023.Name = "Button023"
        Me.Button023.Size = New System.Drawing.Size(40, 40)
        Me.Button023.TabIndex = 297
        Me.Button023.UseVisualStyleBackColor = False
        '
        'Button013
        '
        Me.Button013.AllowDrop = True
        Me.Button013.BackColor = System.Drawing.Color.Transparent
        Me.Button013.BackgroundImage = CType(resources.GetObject("Button013.BackgroundImage"), System.Drawing.Image)
        Me.Button013.FlatAppearance.BorderSize = 0
        Me.Button013.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button013.Location = New System.Drawing.Point(245, 163)
        Me.Button013.Name = "Button013"
        Me.Button013.Size = New System.Drawing.Size(40, 40)
        Me.Button013.TabIndex = 296
        Me.Button013.UseVisualStyleBackColor = False
        '
        'Button012
        '
        Me.Button012.AllowDrop = True
        Me.Button012.BackColor = System.Drawing.Color.Transparent
        Me.Button012.BackgroundImage = CType(resources.GetObject("Button012.BackgroundImage"), System.Drawing.Image)
        Me.Button012.FlatAppearance.BorderSize = 0
        Me.Button012.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button012.Location = New System.Drawing.Point(285, 163)
        Me.Button012.Name = "Button012"
        Me.Button012.Size = New System.Drawing.Size(40, 40)
        Me.Button012.TabIndex = 295
        Me.Button012.UseVisualStyleBackColor = False
        '
        'Button022
        '
        Me.Button022.AllowDrop = True
        Me.Button022.BackColor = System.Drawing.Color.Transparent
        Me.Button022.BackgroundImage = CType(resources.GetObject("Button022.BackgroundImage"), System.Drawing.Image)
        Me.Button022.FlatAppearance.BorderSize = 0
        Me.Button022.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button022.Location = New System.Drawing.Point(430, 163)
        Me.Button022.Name = "Button022"
        Me.Button022.Size = New System.Drawing.Size(40, 40)
        Me.Button022.TabIndex = 294
        Me.Button022.UseVisualStyleBackColor = False
        '
        'Button011
        '
        Me.Button011.AllowDrop = True
        Me.Button011.BackColor = System.Drawing.Color.Transparent
        Me.Button011.BackgroundImage = CType(resources.GetObject("Button011.BackgroundImage"), System.Drawing.Image)
        Me.Button011.FlatAppearance.BorderSize = 0
        Me.Button011.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button011.Location = New System.Drawing.Point(325, 163)
        Me.Button011.Name = "Button011"
        Me.Button011.Size = New System.Drawing.Size(40, 40)
        Me.Button011.TabIndex = 293
        Me.Button011.UseVisualStyleBackColor = False
        '
        'Button021
        '
        Me.Button021.AllowDrop = True
        Me.Button021.BackColor = System.Drawing.Color.Transparent
        Me.Button021.BackgroundImage = CType(resources.GetObject("Button021.BackgroundImage"), System.Drawing.Image)
        Me.Button021.FlatAppearance.BorderSize = 0
        Me.Button021.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button021.Location = New System.Drawing.Point(393, 163)
        Me.Button021.Name = "Button021"
        Me.Button021.Size = New System.Drawing.Size(40, 40)
        Me.Button021.TabIndex = 292
        Me.Button021.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.AllowDrop = True
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(636, 270)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(45, 65)
        Me.Button37.TabIndex = 291
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.AllowDrop = True
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Location = New System.Drawing.Point(591, 270)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(45, 65)
        Me.Button36.TabIndex = 290
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.AllowDrop = True
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(681, 270)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(45, 65)
        Me.Button38.TabIndex = 289
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.AllowDrop = True
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Location = New System.Drawing.Point(75, 270)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(45, 65)
        Me.Button47.TabIndex = 288
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.AllowDrop = True
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Location = New System.Drawing.Point(30, 270)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(45, 65)
        Me.Button48.TabIndex = 287
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.AllowDrop = True
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.BackgroundImage = CType(resources.GetObject("Button46.BackgroundImage"), System.Drawing.Image)
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Location = New System.Drawing.Point(120, 270)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(45, 65)
        Me.Button46.TabIndex = 286
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.AllowDrop = True
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(510, 270)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(45, 65)
        Me.Button34.TabIndex = 285
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.AllowDrop = True
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(552, 270)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(45, 65)
        Me.Button35.TabIndex = 284
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.AllowDrop = True
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.BackgroundImage = CType(resources.GetObject("Button45.BackgroundImage"), System.Drawing.Image)
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Location = New System.Drawing.Point(161, 270)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(45, 65)
        Me.Button45.TabIndex = 283
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.AllowDrop = True
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.BackgroundImage = CType(resources.GetObject("Button44.BackgroundImage"), System.Drawing.Image)
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Location = New System.Drawing.Point(205, 270)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(45, 65)
        Me.Button44.TabIndex = 282
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.AllowDrop = True
        Me.Button33.BackColor = System.Drawing.Color.Transparent
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(475, 270)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(45, 65)
        Me.Button33.TabIndex = 281
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.AllowDrop = True
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.BackgroundImage = CType(resources.GetObject("Button43.BackgroundImage"), System.Drawing.Image)
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Location = New System.Drawing.Point(248, 270)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(45, 65)
        Me.Button43.TabIndex = 280
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.AllowDrop = True
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(434, 270)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(45, 65)
        Me.Button32.TabIndex = 279
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.AllowDrop = True
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(393, 270)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(45, 65)
        Me.Button31.TabIndex = 278
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.AllowDrop = True
        Me.Button42.BackColor = System.Drawing.Color.Transparent
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Location = New System.Drawing.Point(289, 270)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(45, 65)
        Me.Button42.TabIndex = 277
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.AllowDrop = True
        Me.Button41.BackColor = System.Drawing.Color.Transparent
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Location = New System.Drawing.Point(330, 270)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(45, 65)
        Me.Button41.TabIndex = 276
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.AllowDrop = True
        Me.Button26.AutoSize = True
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Location = New System.Drawing.Point(595, 89)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(45, 65)
        Me.Button26.TabIndex = 275
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.AllowDrop = True
        Me.Button27.AutoSize = True
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.BackgroundImage = CType(resources.GetObject("Button27.BackgroundImage"), System.Drawing.Image)
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(640, 89)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(45, 65)
        Me.Button27.TabIndex = 274
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.AllowDrop = True
        Me.Button28.AutoSize = True
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(685, 89)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(45, 65)
        Me.Button28.TabIndex = 273
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.AllowDrop = True
        Me.Button18.AutoSize = True
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(30, 89)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(45, 65)
        Me.Button18.TabIndex = 272
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.AllowDrop = True
        Me.Button17.AutoSize = True
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(75, 89)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(45, 65)
        Me.Button17.TabIndex = 271
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.AllowDrop = True
        Me.Button16.AutoSize = True
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(120, 89)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(45, 65)
        Me.Button16.TabIndex = 270
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.AllowDrop = True
        Me.Button25.AutoSize = True
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(550, 89)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(45, 65)
        Me.Button25.TabIndex = 269
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.AllowDrop = True
        Me.Button24.AutoSize = True
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.BackgroundImage = CType(resources.GetObject("Button24.BackgroundImage"), System.Drawing.Image)
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Location = New System.Drawing.Point(510, 89)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(45, 65)
        Me.Button24.TabIndex = 268
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.AllowDrop = True
        Me.Button15.AutoSize = True
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(165, 89)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(45, 65)
        Me.Button15.TabIndex = 267
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.AllowDrop = True
        Me.Button14.AutoSize = True
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(205, 89)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(45, 65)
        Me.Button14.TabIndex = 266
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.AllowDrop = True
        Me.Button23.AutoSize = True
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Location = New System.Drawing.Point(470, 89)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(45, 65)
        Me.Button23.TabIndex = 265
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.AllowDrop = True
        Me.Button13.AutoSize = True
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(245, 89)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(45, 65)
        Me.Button13.TabIndex = 264
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.AllowDrop = True
        Me.Button22.AutoSize = True
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.BackgroundImage = CType(resources.GetObject("Button22.BackgroundImage"), System.Drawing.Image)
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(430, 89)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(45, 65)
        Me.Button22.TabIndex = 263
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.AllowDrop = True
        Me.Button12.AutoSize = True
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(285, 89)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(45, 65)
        Me.Button12.TabIndex = 262
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.AllowDrop = True
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"), System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(390, 89)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(45, 65)
        Me.Button21.TabIndex = 261
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.AllowDrop = True
        Me.Button11.AutoSize = True
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(325, 89)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(45, 65)
        Me.Button11.TabIndex = 260
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChartBindingSource
        '
        Me.ChartBindingSource.DataMember = "chart"
        Me.ChartBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'ChartTableAdapter
        '
        Me.ChartTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.chartTableAdapter = Me.ChartTableAdapter
        Me.TableAdapterManager.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager.dfamilyTableAdapter = Nothing
        Me.TableAdapterManager.dmasterTableAdapter = Me.DmasterTableAdapter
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
        'DmasterTableAdapter
        '
        Me.DmasterTableAdapter.ClearBeforeFill = True
        '
        'DmasterBindingSource
        '
        Me.DmasterBindingSource.DataMember = "dmaster"
        Me.DmasterBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(765, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 43)
        Me.Label5.TabIndex = 326
        Me.Label5.Text = "Jumpt to Previous or Next Update posiion"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label4.Location = New System.Drawing.Point(824, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 23)
        Me.Label4.TabIndex = 325
        Me.Label4.Text = ">>>>"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label3.Location = New System.Drawing.Point(759, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 23)
        Me.Label3.TabIndex = 324
        Me.Label3.Text = "<<<<"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(762, 17)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(121, 20)
        Me.DateTimePicker1.TabIndex = 327
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(757, 364)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(125, 20)
        Me.TextBox6.TabIndex = 329
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.savepicture
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(768, 265)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 70)
        Me.Button1.TabIndex = 328
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(743, 372)
        Me.PictureBox1.TabIndex = 330
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(667, 352)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(73, 20)
        Me.TextBox4.TabIndex = 331
        '
        'dispchart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 406)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button038)
        Me.Controls.Add(Me.Button037)
        Me.Controls.Add(Me.Button036)
        Me.Controls.Add(Me.Button048)
        Me.Controls.Add(Me.Button047)
        Me.Controls.Add(Me.Button046)
        Me.Controls.Add(Me.Button034)
        Me.Controls.Add(Me.Button035)
        Me.Controls.Add(Me.Button045)
        Me.Controls.Add(Me.Button044)
        Me.Controls.Add(Me.Button033)
        Me.Controls.Add(Me.Button043)
        Me.Controls.Add(Me.Button031)
        Me.Controls.Add(Me.Button032)
        Me.Controls.Add(Me.Button042)
        Me.Controls.Add(Me.Button041)
        Me.Controls.Add(Me.Button026)
        Me.Controls.Add(Me.Button027)
        Me.Controls.Add(Me.Button028)
        Me.Controls.Add(Me.Button018)
        Me.Controls.Add(Me.Button017)
        Me.Controls.Add(Me.Button016)
        Me.Controls.Add(Me.Button025)
        Me.Controls.Add(Me.Button024)
        Me.Controls.Add(Me.Button015)
        Me.Controls.Add(Me.Button014)
        Me.Controls.Add(Me.Button023)
        Me.Controls.Add(Me.Button013)
        Me.Controls.Add(Me.Button012)
        Me.Controls.Add(Me.Button022)
        Me.Controls.Add(Me.Button011)
        Me.Controls.Add(Me.Button021)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PnameTextBox)
        Me.Controls.Add(Me.PictureBox4)
        Me.Name = "dispchart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Display Dental Chart"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button038 As System.Windows.Forms.Button
    Friend WithEvents Button037 As System.Windows.Forms.Button
    Friend WithEvents Button036 As System.Windows.Forms.Button
    Friend WithEvents Button048 As System.Windows.Forms.Button
    Friend WithEvents Button047 As System.Windows.Forms.Button
    Friend WithEvents Button046 As System.Windows.Forms.Button
    Friend WithEvents Button034 As System.Windows.Forms.Button
    Friend WithEvents Button035 As System.Windows.Forms.Button
    Friend WithEvents Button045 As System.Windows.Forms.Button
    Friend WithEvents Button044 As System.Windows.Forms.Button
    Friend WithEvents Button033 As System.Windows.Forms.Button
    Friend WithEvents Button043 As System.Windows.Forms.Button
    Friend WithEvents Button031 As System.Windows.Forms.Button
    Friend WithEvents Button032 As System.Windows.Forms.Button
    Friend WithEvents Button042 As System.Windows.Forms.Button
    Friend WithEvents Button041 As System.Windows.Forms.Button
    Friend WithEvents Button026 As System.Windows.Forms.Button
    Friend WithEvents Button027 As System.Windows.Forms.Button
    Friend WithEvents Button028 As System.Windows.Forms.Button
    Friend WithEvents Button018 As System.Windows.Forms.Button
    Friend WithEvents Button017 As System.Windows.Forms.Button
    Friend WithEvents Button016 As System.Windows.Forms.Button
    Friend WithEvents Button025 As System.Windows.Forms.Button
    Friend WithEvents Button024 As System.Windows.Forms.Button
    Friend WithEvents Button015 As System.Windows.Forms.Button
    Friend WithEvents Button014 As System.Windows.Forms.Button
    Friend WithEvents Button023 As System.Windows.Forms.Button
    Friend WithEvents Button013 As System.Windows.Forms.Button
    Friend WithEvents Button012 As System.Windows.Forms.Button
    Friend WithEvents Button022 As System.Windows.Forms.Button
    Friend WithEvents Button011 As System.Windows.Forms.Button
    Friend WithEvents Button021 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents ChartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChartTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.chartTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
