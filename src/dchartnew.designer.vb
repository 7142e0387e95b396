Partial Class dchartnew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dchartnew))
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Buttond14 = New System.Windows.Forms.Button()
        Me.Buttond11 = New System.Windows.Forms.Button()
        Me.Buttond28 = New System.Windows.Forms.Button()
        Me.Buttond27 = New System.Windows.Forms.Button()
        Me.Buttond26 = New System.Windows.Forms.Button()
        Me.Buttond25 = New System.Windows.Forms.Button()
        Me.Buttond24 = New System.Windows.Forms.Button()
        Me.Buttond23 = New System.Windows.Forms.Button()
        Me.Buttond22 = New System.Windows.Forms.Button()
        Me.Buttond21 = New System.Windows.Forms.Button()
        Me.Buttond19 = New System.Windows.Forms.Button()
        Me.Buttond20 = New System.Windows.Forms.Button()
        Me.Buttond18 = New System.Windows.Forms.Button()
        Me.Buttond17 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Buttond16 = New System.Windows.Forms.Button()
        Me.Buttond15 = New System.Windows.Forms.Button()
        Me.Buttond13 = New System.Windows.Forms.Button()
        Me.Buttond12 = New System.Windows.Forms.Button()
        Me.Buttond10 = New System.Windows.Forms.Button()
        Me.Buttond07 = New System.Windows.Forms.Button()
        Me.Buttond08 = New System.Windows.Forms.Button()
        Me.Buttond09 = New System.Windows.Forms.Button()
        Me.Buttond04 = New System.Windows.Forms.Button()
        Me.Buttond05 = New System.Windows.Forms.Button()
        Me.Buttond06 = New System.Windows.Forms.Button()
        Me.Buttond02 = New System.Windows.Forms.Button()
        Me.Buttond03 = New System.Windows.Forms.Button()
        Me.Buttond01 = New System.Windows.Forms.Button()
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
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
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
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PnameTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.DmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChartTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.chartTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.DmasterTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Enabled = False
        Me.PictureBox3.Location = New System.Drawing.Point(622, 258)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 340)
        Me.PictureBox3.TabIndex = 371
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Location = New System.Drawing.Point(251, 423)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(743, 10)
        Me.PictureBox2.TabIndex = 370
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(1000, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 43)
        Me.Label5.TabIndex = 369
        Me.Label5.Text = "Jumpt to Previous or Next Update posiion"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label4.Location = New System.Drawing.Point(1065, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 23)
        Me.Label4.TabIndex = 368
        Me.Label4.Text = ">>>>"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label3.Location = New System.Drawing.Point(1000, 223)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 23)
        Me.Label3.TabIndex = 367
        Me.Label3.Text = "<<<<"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(1007, 552)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 23)
        Me.Label2.TabIndex = 366
        Me.Label2.Text = "Image File Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(999, 578)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(125, 20)
        Me.TextBox6.TabIndex = 365
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(927, 572)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(59, 20)
        Me.TextBox4.TabIndex = 364
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(251, 223)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(742, 374)
        Me.PictureBox1.TabIndex = 363
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.savepicture
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(1010, 479)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 70)
        Me.Button1.TabIndex = 362
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Buttond14
        '
        Me.Buttond14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond14.Location = New System.Drawing.Point(1003, 50)
        Me.Buttond14.Name = "Buttond14"
        Me.Buttond14.Size = New System.Drawing.Size(56, 75)
        Me.Buttond14.TabIndex = 341
        Me.Buttond14.Text = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T"
        Me.Buttond14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond14.UseVisualStyleBackColor = True
        '
        'Buttond11
        '
        Me.Buttond11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond11.Location = New System.Drawing.Point(877, 48)
        Me.Buttond11.Name = "Buttond11"
        Me.Buttond11.Size = New System.Drawing.Size(56, 76)
        Me.Buttond11.TabIndex = 338
        Me.Buttond11.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N"
        Me.Buttond11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond11.UseVisualStyleBackColor = True
        '
        'Buttond28
        '
        Me.Buttond28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond28.Location = New System.Drawing.Point(1065, 140)
        Me.Buttond28.Name = "Buttond28"
        Me.Buttond28.Size = New System.Drawing.Size(56, 75)
        Me.Buttond28.TabIndex = 361
        Me.Buttond28.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Buttond28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond28.UseVisualStyleBackColor = True
        '
        'Buttond27
        '
        Me.Buttond27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond27.Location = New System.Drawing.Point(1065, 50)
        Me.Buttond27.Name = "Buttond27"
        Me.Buttond27.Size = New System.Drawing.Size(56, 75)
        Me.Buttond27.TabIndex = 360
        Me.Buttond27.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Buttond27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond27.UseVisualStyleBackColor = True
        '
        'Buttond26
        '
        Me.Buttond26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond26.Location = New System.Drawing.Point(753, 142)
        Me.Buttond26.Name = "Buttond26"
        Me.Buttond26.Size = New System.Drawing.Size(56, 75)
        Me.Buttond26.TabIndex = 359
        Me.Buttond26.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R"
        Me.Buttond26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond26.UseVisualStyleBackColor = True
        '
        'Buttond25
        '
        Me.Buttond25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond25.Location = New System.Drawing.Point(753, 50)
        Me.Buttond25.Name = "Buttond25"
        Me.Buttond25.Size = New System.Drawing.Size(56, 75)
        Me.Buttond25.TabIndex = 358
        Me.Buttond25.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Buttond25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond25.UseVisualStyleBackColor = True
        '
        'Buttond24
        '
        Me.Buttond24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond24.Location = New System.Drawing.Point(503, 140)
        Me.Buttond24.Name = "Buttond24"
        Me.Buttond24.Size = New System.Drawing.Size(56, 75)
        Me.Buttond24.TabIndex = 357
        Me.Buttond24.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Buttond24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond24.UseVisualStyleBackColor = True
        '
        'Buttond23
        '
        Me.Buttond23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond23.Location = New System.Drawing.Point(379, 140)
        Me.Buttond23.Name = "Buttond23"
        Me.Buttond23.Size = New System.Drawing.Size(56, 75)
        Me.Buttond23.TabIndex = 356
        Me.Buttond23.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Buttond23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond23.UseVisualStyleBackColor = True
        '
        'Buttond22
        '
        Me.Buttond22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond22.Location = New System.Drawing.Point(877, 140)
        Me.Buttond22.Name = "Buttond22"
        Me.Buttond22.Size = New System.Drawing.Size(56, 75)
        Me.Buttond22.TabIndex = 355
        Me.Buttond22.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N"
        Me.Buttond22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond22.UseVisualStyleBackColor = True
        '
        'Buttond21
        '
        Me.Buttond21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond21.Location = New System.Drawing.Point(815, 140)
        Me.Buttond21.Name = "Buttond21"
        Me.Buttond21.Size = New System.Drawing.Size(56, 75)
        Me.Buttond21.TabIndex = 354
        Me.Buttond21.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Buttond21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond21.UseVisualStyleBackColor = True
        '
        'Buttond19
        '
        Me.Buttond19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond19.Location = New System.Drawing.Point(941, 49)
        Me.Buttond19.Name = "Buttond19"
        Me.Buttond19.Size = New System.Drawing.Size(56, 75)
        Me.Buttond19.TabIndex = 353
        Me.Buttond19.Text = "V" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R"
        Me.Buttond19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond19.UseVisualStyleBackColor = True
        '
        'Buttond20
        '
        Me.Buttond20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond20.Location = New System.Drawing.Point(691, 50)
        Me.Buttond20.Name = "Buttond20"
        Me.Buttond20.Size = New System.Drawing.Size(56, 75)
        Me.Buttond20.TabIndex = 352
        Me.Buttond20.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Buttond20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond20.UseVisualStyleBackColor = True
        '
        'Buttond18
        '
        Me.Buttond18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond18.Location = New System.Drawing.Point(628, 140)
        Me.Buttond18.Name = "Buttond18"
        Me.Buttond18.Size = New System.Drawing.Size(56, 75)
        Me.Buttond18.TabIndex = 351
        Me.Buttond18.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Buttond18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond18.UseVisualStyleBackColor = True
        '
        'Buttond17
        '
        Me.Buttond17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond17.Location = New System.Drawing.Point(815, 49)
        Me.Buttond17.Name = "Buttond17"
        Me.Buttond17.Size = New System.Drawing.Size(56, 75)
        Me.Buttond17.TabIndex = 350
        Me.Buttond17.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R"
        Me.Buttond17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond17.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.LawnGreen
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button58.Location = New System.Drawing.Point(137, 106)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(44, 23)
        Me.Button58.TabIndex = 349
        Me.Button58.Text = ">>>"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.GreenYellow
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button57.Location = New System.Drawing.Point(46, 107)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(44, 23)
        Me.Button57.TabIndex = 348
        Me.Button57.Text = "<<<"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(46, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 20)
        Me.Label1.TabIndex = 347
        Me.Label1.Text = "Dayofweek"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(1048, 10)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 20)
        Me.TextBox5.TabIndex = 346
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(1048, 10)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.IDTextBox.TabIndex = 258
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
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(913, 76)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 345
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(913, 50)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 344
        '
        'Buttond16
        '
        Me.Buttond16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond16.Location = New System.Drawing.Point(1003, 142)
        Me.Buttond16.Name = "Buttond16"
        Me.Buttond16.Size = New System.Drawing.Size(56, 75)
        Me.Buttond16.TabIndex = 343
        Me.Buttond16.Text = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Buttond16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond16.UseVisualStyleBackColor = True
        '
        'Buttond15
        '
        Me.Buttond15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond15.Location = New System.Drawing.Point(565, 140)
        Me.Buttond15.Name = "Buttond15"
        Me.Buttond15.Size = New System.Drawing.Size(56, 75)
        Me.Buttond15.TabIndex = 342
        Me.Buttond15.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        Me.Buttond15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond15.UseVisualStyleBackColor = True
        '
        'Buttond13
        '
        Me.Buttond13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond13.Location = New System.Drawing.Point(691, 141)
        Me.Buttond13.Name = "Buttond13"
        Me.Buttond13.Size = New System.Drawing.Size(56, 75)
        Me.Buttond13.TabIndex = 340
        Me.Buttond13.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S"
        Me.Buttond13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond13.UseVisualStyleBackColor = True
        '
        'Buttond12
        '
        Me.Buttond12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond12.Location = New System.Drawing.Point(941, 140)
        Me.Buttond12.Name = "Buttond12"
        Me.Buttond12.Size = New System.Drawing.Size(56, 75)
        Me.Buttond12.TabIndex = 339
        Me.Buttond12.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Buttond12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond12.UseVisualStyleBackColor = True
        '
        'Buttond10
        '
        Me.Buttond10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond10.Location = New System.Drawing.Point(503, 51)
        Me.Buttond10.Name = "Buttond10"
        Me.Buttond10.Size = New System.Drawing.Size(56, 75)
        Me.Buttond10.TabIndex = 337
        Me.Buttond10.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Buttond10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond10.UseVisualStyleBackColor = True
        '
        'Buttond07
        '
        Me.Buttond07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond07.Location = New System.Drawing.Point(629, 49)
        Me.Buttond07.Name = "Buttond07"
        Me.Buttond07.Size = New System.Drawing.Size(56, 76)
        Me.Buttond07.TabIndex = 336
        Me.Buttond07.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Buttond07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond07.UseVisualStyleBackColor = True
        '
        'Buttond08
        '
        Me.Buttond08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond08.Location = New System.Drawing.Point(439, 51)
        Me.Buttond08.Name = "Buttond08"
        Me.Buttond08.Size = New System.Drawing.Size(56, 75)
        Me.Buttond08.TabIndex = 335
        Me.Buttond08.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O"
        Me.Buttond08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond08.UseVisualStyleBackColor = True
        '
        'Buttond09
        '
        Me.Buttond09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond09.Location = New System.Drawing.Point(441, 140)
        Me.Buttond09.Name = "Buttond09"
        Me.Buttond09.Size = New System.Drawing.Size(56, 76)
        Me.Buttond09.TabIndex = 334
        Me.Buttond09.Text = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M"
        Me.Buttond09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond09.UseVisualStyleBackColor = True
        '
        'Buttond04
        '
        Me.Buttond04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond04.Location = New System.Drawing.Point(315, 140)
        Me.Buttond04.Name = "Buttond04"
        Me.Buttond04.Size = New System.Drawing.Size(56, 75)
        Me.Buttond04.TabIndex = 333
        Me.Buttond04.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M"
        Me.Buttond04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond04.UseVisualStyleBackColor = True
        '
        'Buttond05
        '
        Me.Buttond05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond05.Location = New System.Drawing.Point(377, 50)
        Me.Buttond05.Name = "Buttond05"
        Me.Buttond05.Size = New System.Drawing.Size(56, 76)
        Me.Buttond05.TabIndex = 332
        Me.Buttond05.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Buttond05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond05.UseVisualStyleBackColor = True
        '
        'Buttond06
        '
        Me.Buttond06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond06.Location = New System.Drawing.Point(565, 49)
        Me.Buttond06.Name = "Buttond06"
        Me.Buttond06.Size = New System.Drawing.Size(56, 75)
        Me.Buttond06.TabIndex = 331
        Me.Buttond06.Text = "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Buttond06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond06.UseVisualStyleBackColor = True
        '
        'Buttond02
        '
        Me.Buttond02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond02.Location = New System.Drawing.Point(254, 140)
        Me.Buttond02.Name = "Buttond02"
        Me.Buttond02.Size = New System.Drawing.Size(56, 75)
        Me.Buttond02.TabIndex = 330
        Me.Buttond02.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G"
        Me.Buttond02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond02.UseVisualStyleBackColor = True
        '
        'Buttond03
        '
        Me.Buttond03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond03.Location = New System.Drawing.Point(315, 50)
        Me.Buttond03.Name = "Buttond03"
        Me.Buttond03.Size = New System.Drawing.Size(56, 76)
        Me.Buttond03.TabIndex = 329
        Me.Buttond03.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O"
        Me.Buttond03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond03.UseVisualStyleBackColor = True
        '
        'Buttond01
        '
        Me.Buttond01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Buttond01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Buttond01.Location = New System.Drawing.Point(254, 50)
        Me.Buttond01.Name = "Buttond01"
        Me.Buttond01.Size = New System.Drawing.Size(56, 75)
        Me.Buttond01.TabIndex = 328
        Me.Buttond01.Text = "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L"
        Me.Buttond01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Buttond01.UseVisualStyleBackColor = True
        '
        'Button038
        '
        Me.Button038.AllowDrop = True
        Me.Button038.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button038.BackColor = System.Drawing.Color.Transparent
        Me.Button038.BackgroundImage = CType(resources.GetObject("Button038.BackgroundImage"), System.Drawing.Image)
        Me.Button038.FlatAppearance.BorderSize = 0
        Me.Button038.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button038.Location = New System.Drawing.Point(927, 441)
        Me.Button038.Name = "Button038"
        Me.Button038.Size = New System.Drawing.Size(45, 40)
        Me.Button038.TabIndex = 327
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
        Me.Button037.Location = New System.Drawing.Point(882, 441)
        Me.Button037.Name = "Button037"
        Me.Button037.Size = New System.Drawing.Size(45, 40)
        Me.Button037.TabIndex = 326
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
        Me.Button036.Location = New System.Drawing.Point(837, 441)
        Me.Button036.Name = "Button036"
        Me.Button036.Size = New System.Drawing.Size(45, 40)
        Me.Button036.TabIndex = 325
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
        Me.Button048.Location = New System.Drawing.Point(276, 441)
        Me.Button048.Name = "Button048"
        Me.Button048.Size = New System.Drawing.Size(45, 40)
        Me.Button048.TabIndex = 324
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
        Me.Button047.Location = New System.Drawing.Point(321, 441)
        Me.Button047.Name = "Button047"
        Me.Button047.Size = New System.Drawing.Size(45, 40)
        Me.Button047.TabIndex = 323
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
        Me.Button046.Location = New System.Drawing.Point(366, 441)
        Me.Button046.Name = "Button046"
        Me.Button046.Size = New System.Drawing.Size(45, 40)
        Me.Button046.TabIndex = 322
        Me.Button046.UseVisualStyleBackColor = False
        '
        'Button034
        '
        Me.Button034.AllowDrop = True
        Me.Button034.BackColor = System.Drawing.Color.Transparent
        Me.Button034.BackgroundImage = CType(resources.GetObject("Button034.BackgroundImage"), System.Drawing.Image)
        Me.Button034.FlatAppearance.BorderSize = 0
        Me.Button034.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button034.Location = New System.Drawing.Point(756, 441)
        Me.Button034.Name = "Button034"
        Me.Button034.Size = New System.Drawing.Size(40, 40)
        Me.Button034.TabIndex = 321
        Me.Button034.UseVisualStyleBackColor = False
        '
        'Button035
        '
        Me.Button035.AllowDrop = True
        Me.Button035.BackColor = System.Drawing.Color.Transparent
        Me.Button035.BackgroundImage = CType(resources.GetObject("Button035.BackgroundImage"), System.Drawing.Image)
        Me.Button035.FlatAppearance.BorderSize = 0
        Me.Button035.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button035.Location = New System.Drawing.Point(798, 441)
        Me.Button035.Name = "Button035"
        Me.Button035.Size = New System.Drawing.Size(40, 40)
        Me.Button035.TabIndex = 320
        Me.Button035.UseVisualStyleBackColor = False
        '
        'Button045
        '
        Me.Button045.AllowDrop = True
        Me.Button045.BackColor = System.Drawing.Color.Transparent
        Me.Button045.BackgroundImage = CType(resources.GetObject("Button045.BackgroundImage"), System.Drawing.Image)
        Me.Button045.FlatAppearance.BorderSize = 0
        Me.Button045.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button045.Location = New System.Drawing.Point(407, 441)
        Me.Button045.Name = "Button045"
        Me.Button045.Size = New System.Drawing.Size(40, 40)
        Me.Button045.TabIndex = 319
        Me.Button045.UseVisualStyleBackColor = False
        '
        'Button044
        '
        Me.Button044.AllowDrop = True
        Me.Button044.BackColor = System.Drawing.Color.Transparent
        Me.Button044.BackgroundImage = CType(resources.GetObject("Button044.BackgroundImage"), System.Drawing.Image)
        Me.Button044.FlatAppearance.BorderSize = 0
        Me.Button044.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button044.Location = New System.Drawing.Point(451, 440)
        Me.Button044.Name = "Button044"
        Me.Button044.Size = New System.Drawing.Size(40, 40)
        Me.Button044.TabIndex = 318
        Me.Button044.UseVisualStyleBackColor = False
        '
        'Button033
        '
        Me.Button033.AllowDrop = True
        Me.Button033.BackColor = System.Drawing.Color.Transparent
        Me.Button033.BackgroundImage = CType(resources.GetObject("Button033.BackgroundImage"), System.Drawing.Image)
        Me.Button033.FlatAppearance.BorderSize = 0
        Me.Button033.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button033.Location = New System.Drawing.Point(721, 439)
        Me.Button033.Name = "Button033"
        Me.Button033.Size = New System.Drawing.Size(40, 40)
        Me.Button033.TabIndex = 317
        Me.Button033.UseVisualStyleBackColor = False
        '
        'Button043
        '
        Me.Button043.AllowDrop = True
        Me.Button043.BackColor = System.Drawing.Color.Transparent
        Me.Button043.BackgroundImage = CType(resources.GetObject("Button043.BackgroundImage"), System.Drawing.Image)
        Me.Button043.FlatAppearance.BorderSize = 0
        Me.Button043.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button043.Location = New System.Drawing.Point(494, 441)
        Me.Button043.Name = "Button043"
        Me.Button043.Size = New System.Drawing.Size(40, 40)
        Me.Button043.TabIndex = 316
        Me.Button043.UseVisualStyleBackColor = False
        '
        'Button031
        '
        Me.Button031.AllowDrop = True
        Me.Button031.BackColor = System.Drawing.Color.Transparent
        Me.Button031.BackgroundImage = CType(resources.GetObject("Button031.BackgroundImage"), System.Drawing.Image)
        Me.Button031.FlatAppearance.BorderSize = 0
        Me.Button031.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button031.Location = New System.Drawing.Point(639, 440)
        Me.Button031.Name = "Button031"
        Me.Button031.Size = New System.Drawing.Size(40, 40)
        Me.Button031.TabIndex = 315
        Me.Button031.UseVisualStyleBackColor = False
        '
        'Button032
        '
        Me.Button032.AllowDrop = True
        Me.Button032.BackColor = System.Drawing.Color.Transparent
        Me.Button032.BackgroundImage = CType(resources.GetObject("Button032.BackgroundImage"), System.Drawing.Image)
        Me.Button032.FlatAppearance.BorderSize = 0
        Me.Button032.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button032.Location = New System.Drawing.Point(680, 439)
        Me.Button032.Name = "Button032"
        Me.Button032.Size = New System.Drawing.Size(40, 40)
        Me.Button032.TabIndex = 314
        Me.Button032.UseVisualStyleBackColor = False
        '
        'Button042
        '
        Me.Button042.AllowDrop = True
        Me.Button042.BackColor = System.Drawing.Color.Transparent
        Me.Button042.BackgroundImage = CType(resources.GetObject("Button042.BackgroundImage"), System.Drawing.Image)
        Me.Button042.FlatAppearance.BorderSize = 0
        Me.Button042.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button042.Location = New System.Drawing.Point(535, 441)
        Me.Button042.Name = "Button042"
        Me.Button042.Size = New System.Drawing.Size(40, 40)
        Me.Button042.TabIndex = 313
        Me.Button042.UseVisualStyleBackColor = False
        '
        'Button041
        '
        Me.Button041.AllowDrop = True
        Me.Button041.BackColor = System.Drawing.Color.Transparent
        Me.Button041.BackgroundImage = CType(resources.GetObject("Button041.BackgroundImage"), System.Drawing.Image)
        Me.Button041.FlatAppearance.BorderSize = 0
        Me.Button041.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button041.Location = New System.Drawing.Point(576, 440)
        Me.Button041.Name = "Button041"
        Me.Button041.Size = New System.Drawing.Size(40, 40)
        Me.Button041.TabIndex = 312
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
        Me.Button026.Location = New System.Drawing.Point(841, 380)
        Me.Button026.Name = "Button026"
        Me.Button026.Size = New System.Drawing.Size(45, 40)
        Me.Button026.TabIndex = 311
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
        Me.Button027.Location = New System.Drawing.Point(886, 380)
        Me.Button027.Name = "Button027"
        Me.Button027.Size = New System.Drawing.Size(45, 40)
        Me.Button027.TabIndex = 310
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
        Me.Button028.Location = New System.Drawing.Point(931, 380)
        Me.Button028.Name = "Button028"
        Me.Button028.Size = New System.Drawing.Size(45, 40)
        Me.Button028.TabIndex = 309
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
        Me.Button018.Location = New System.Drawing.Point(276, 380)
        Me.Button018.Name = "Button018"
        Me.Button018.Size = New System.Drawing.Size(45, 40)
        Me.Button018.TabIndex = 308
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
        Me.Button017.Location = New System.Drawing.Point(321, 380)
        Me.Button017.Name = "Button017"
        Me.Button017.Size = New System.Drawing.Size(45, 40)
        Me.Button017.TabIndex = 307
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
        Me.Button016.Location = New System.Drawing.Point(366, 380)
        Me.Button016.Name = "Button016"
        Me.Button016.Size = New System.Drawing.Size(45, 40)
        Me.Button016.TabIndex = 306
        Me.Button016.UseVisualStyleBackColor = False
        '
        'Button025
        '
        Me.Button025.AllowDrop = True
        Me.Button025.BackColor = System.Drawing.Color.Transparent
        Me.Button025.BackgroundImage = CType(resources.GetObject("Button025.BackgroundImage"), System.Drawing.Image)
        Me.Button025.FlatAppearance.BorderSize = 0
        Me.Button025.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button025.Location = New System.Drawing.Point(796, 380)
        Me.Button025.Name = "Button025"
        Me.Button025.Size = New System.Drawing.Size(40, 40)
        Me.Button025.TabIndex = 305
        Me.Button025.UseVisualStyleBackColor = False
        '
        'Button024
        '
        Me.Button024.AllowDrop = True
        Me.Button024.BackColor = System.Drawing.Color.Transparent
        Me.Button024.BackgroundImage = CType(resources.GetObject("Button024.BackgroundImage"), System.Drawing.Image)
        Me.Button024.FlatAppearance.BorderSize = 0
        Me.Button024.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button024.Location = New System.Drawing.Point(756, 380)
        Me.Button024.Name = "Button024"
        Me.Button024.Size = New System.Drawing.Size(40, 40)
        Me.Button024.TabIndex = 304
        Me.Button024.UseVisualStyleBackColor = False
        '
        'Button015
        '
        Me.Button015.AllowDrop = True
        Me.Button015.BackColor = System.Drawing.Color.Transparent
        Me.Button015.BackgroundImage = CType(resources.GetObject("Button015.BackgroundImage"), System.Drawing.Image)
        Me.Button015.FlatAppearance.BorderSize = 0
        Me.Button015.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button015.Location = New System.Drawing.Point(412, 380)
        Me.Button015.Name = "Button015"
        Me.Button015.Size = New System.Drawing.Size(40, 40)
        Me.Button015.TabIndex = 303
        Me.Button015.UseVisualStyleBackColor = False
        '
        'Button014
        '
        Me.Button014.AllowDrop = True
        Me.Button014.BackColor = System.Drawing.Color.Transparent
        Me.Button014.BackgroundImage = CType(resources.GetObject("Button014.BackgroundImage"), System.Drawing.Image)
        Me.Button014.FlatAppearance.BorderSize = 0
        Me.Button014.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button014.Location = New System.Drawing.Point(451, 380)
        Me.Button014.Name = "Button014"
        Me.Button014.Size = New System.Drawing.Size(40, 40)
        Me.Button014.TabIndex = 302
        Me.Button014.UseVisualStyleBackColor = False
        '
        'Button023
        '
        Me.Button023.AllowDrop = True
        Me.Button023.BackColor = System.Drawing.Color.Transparent
        Me.Button023.BackgroundImage = CType(resources.GetObject("Button023.BackgroundImage"), System.Drawing.Image)
        Me.Button023.FlatAppearance.BorderSize = 0
        Me.Button023.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button023.Location = New System.Drawing.Point(716, 380)
        Me.Button023.Name = "Button023"
        Me.Button023.Size = New System.Drawing.Size(40, 40)
        Me.Button023.TabIndex = 301
        Me.Button023.UseVisualStyleBackColor = False
        '
        'Button013
        '
        Me.Button013.AllowDrop = True
        Me.Button013.BackColor = System.Drawing.Color.Transparent
        Me.Button013.BackgroundImage = CType(resources.GetObject("Button013.BackgroundImage"), System.Drawing.Image)
        Me.Button013.FlatAppearance.BorderSize = 0
        Me.Button013.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button013.Location = New System.Drawing.Point(491, 380)
        Me.Button013.Name = "Button013"
        Me.Button013.Size = New System.Drawing.Size(40, 40)
        Me.Button013.TabIndex = 300
        Me.Button013.UseVisualStyleBackColor = False
        '
        'Button012
        '
        Me.Button012.AllowDrop = True
        Me.Button012.BackColor = System.Drawing.Color.Transparent
        Me.Button012.BackgroundImage = CType(resources.GetObject("Button012.BackgroundImage"), System.Drawing.Image)
        Me.Button012.FlatAppearance.BorderSize = 0
        Me.Button012.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button012.Location = New System.Drawing.Point(531, 380)
        Me.Button012.Name = "Button012"
        Me.Button012.Size = New System.Drawing.Size(40, 40)
        Me.Button012.TabIndex = 299
        Me.Button012.UseVisualStyleBackColor = False
        '
        'Button022
        '
        Me.Button022.AllowDrop = True
        Me.Button022.BackColor = System.Drawing.Color.Transparent
        Me.Button022.BackgroundImage = CType(resources.GetObject("Button022.BackgroundImage"), System.Drawing.Image)
        Me.Button022.FlatAppearance.BorderSize = 0
        Me.Button022.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button022.Location = New System.Drawing.Point(676, 380)
        Me.Button022.Name = "Button022"
        Me.Button022.Size = New System.Drawing.Size(40, 40)
        Me.Button022.TabIndex = 298
        Me.Button022.UseVisualStyleBackColor = False
        '
        'Button011
        '
        Me.Button011.AllowDrop = True
        Me.Button011.BackColor = System.Drawing.Color.Transparent
        Me.Button011.BackgroundImage = CType(resources.GetObject("Button011.BackgroundImage"), System.Drawing.Image)
        Me.Button011.FlatAppearance.BorderSize = 0
        Me.Button011.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button011.Location = New System.Drawing.Point(571, 380)
        Me.Button011.Name = "Button011"
        Me.Button011.Size = New System.Drawing.Size(40, 40)
        Me.Button011.TabIndex = 297
        Me.Button011.UseVisualStyleBackColor = False
        '
        'Button021
        '
        Me.Button021.AllowDrop = True
        Me.Button021.BackColor = System.Drawing.Color.Transparent
        Me.Button021.BackgroundImage = CType(resources.GetObject("Button021.BackgroundImage"), System.Drawing.Image)
        Me.Button021.FlatAppearance.BorderSize = 0
        Me.Button021.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button021.Location = New System.Drawing.Point(639, 380)
        Me.Button021.Name = "Button021"
        Me.Button021.Size = New System.Drawing.Size(40, 40)
        Me.Button021.TabIndex = 296
        Me.Button021.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.AllowDrop = True
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(882, 487)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(45, 65)
        Me.Button37.TabIndex = 295
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.AllowDrop = True
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Location = New System.Drawing.Point(837, 487)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(45, 65)
        Me.Button36.TabIndex = 294
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.AllowDrop = True
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(927, 487)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(45, 65)
        Me.Button38.TabIndex = 293
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.AllowDrop = True
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Location = New System.Drawing.Point(321, 487)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(45, 65)
        Me.Button47.TabIndex = 292
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.AllowDrop = True
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Location = New System.Drawing.Point(276, 487)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(45, 65)
        Me.Button48.TabIndex = 291
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.AllowDrop = True
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.BackgroundImage = CType(resources.GetObject("Button46.BackgroundImage"), System.Drawing.Image)
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Location = New System.Drawing.Point(366, 487)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(45, 65)
        Me.Button46.TabIndex = 290
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.AllowDrop = True
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(756, 487)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(45, 65)
        Me.Button34.TabIndex = 289
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.AllowDrop = True
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(798, 487)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(45, 65)
        Me.Button35.TabIndex = 288
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.AllowDrop = True
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.BackgroundImage = CType(resources.GetObject("Button45.BackgroundImage"), System.Drawing.Image)
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Location = New System.Drawing.Point(407, 487)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(45, 65)
        Me.Button45.TabIndex = 287
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.AllowDrop = True
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.BackgroundImage = CType(resources.GetObject("Button44.BackgroundImage"), System.Drawing.Image)
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Location = New System.Drawing.Point(451, 487)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(45, 65)
        Me.Button44.TabIndex = 286
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.AllowDrop = True
        Me.Button33.BackColor = System.Drawing.Color.Transparent
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(721, 487)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(45, 65)
        Me.Button33.TabIndex = 285
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.AllowDrop = True
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.BackgroundImage = CType(resources.GetObject("Button43.BackgroundImage"), System.Drawing.Image)
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Location = New System.Drawing.Point(494, 487)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(45, 65)
        Me.Button43.TabIndex = 284
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.AllowDrop = True
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(680, 487)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(45, 65)
        Me.Button32.TabIndex = 283
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.AllowDrop = True
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(639, 487)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(45, 65)
        Me.Button31.TabIndex = 282
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.AllowDrop = True
        Me.Button42.BackColor = System.Drawing.Color.Transparent
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Location = New System.Drawing.Point(535, 487)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(45, 65)
        Me.Button42.TabIndex = 281
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.AllowDrop = True
        Me.Button41.BackColor = System.Drawing.Color.Transparent
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Location = New System.Drawing.Point(576, 487)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(45, 65)
        Me.Button41.TabIndex = 280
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
        Me.Button26.Location = New System.Drawing.Point(841, 306)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(45, 65)
        Me.Button26.TabIndex = 279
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
        Me.Button27.Location = New System.Drawing.Point(886, 306)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(45, 65)
        Me.Button27.TabIndex = 278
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
        Me.Button28.Location = New System.Drawing.Point(931, 306)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(45, 65)
        Me.Button28.TabIndex = 277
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
        Me.Button18.Location = New System.Drawing.Point(276, 306)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(45, 65)
        Me.Button18.TabIndex = 276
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
        Me.Button17.Location = New System.Drawing.Point(321, 306)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(45, 65)
        Me.Button17.TabIndex = 275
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
        Me.Button16.Location = New System.Drawing.Point(366, 306)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(45, 65)
        Me.Button16.TabIndex = 274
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
        Me.Button25.Location = New System.Drawing.Point(796, 306)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(45, 65)
        Me.Button25.TabIndex = 273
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
        Me.Button24.Location = New System.Drawing.Point(756, 306)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(45, 65)
        Me.Button24.TabIndex = 272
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
        Me.Button15.Location = New System.Drawing.Point(411, 306)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(45, 65)
        Me.Button15.TabIndex = 271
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
        Me.Button14.Location = New System.Drawing.Point(451, 306)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(45, 65)
        Me.Button14.TabIndex = 270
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
        Me.Button23.Location = New System.Drawing.Point(716, 306)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(45, 65)
        Me.Button23.TabIndex = 269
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
        Me.Button13.Location = New System.Drawing.Point(491, 306)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(45, 65)
        Me.Button13.TabIndex = 268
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
        Me.Button22.Location = New System.Drawing.Point(676, 306)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(45, 65)
        Me.Button22.TabIndex = 267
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
        Me.Button12.Location = New System.Drawing.Point(531, 306)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(45, 65)
        Me.Button12.TabIndex = 266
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
        Me.Button21.Location = New System.Drawing.Point(636, 306)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(45, 65)
        Me.Button21.TabIndex = 265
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
        Me.Button11.Location = New System.Drawing.Point(571, 306)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(45, 65)
        Me.Button11.TabIndex = 264
        Me.Button11.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(46, 57)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(140, 20)
        Me.DateTimePicker1.TabIndex = 263
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(3, 140)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(218, 20)
        Me.TextBox1.TabIndex = 262
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(1, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(1120, 43)
        Me.Button5.TabIndex = 261
        Me.Button5.Text = "Dental Charting"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.DpatientBindingSource
        Me.ListBox1.DisplayMember = "pname"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(3, 166)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(218, 433)
        Me.ListBox1.TabIndex = 260
        Me.ListBox1.ValueMember = "ID"
        '
        'PnameTextBox
        '
        Me.PnameTextBox.BackColor = System.Drawing.Color.Khaki
        Me.PnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DpatientBindingSource, "pname", True))
        Me.PnameTextBox.Enabled = False
        Me.PnameTextBox.Font = New System.Drawing.Font("Segoe Marker", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnameTextBox.Location = New System.Drawing.Point(251, 223)
        Me.PnameTextBox.Name = "PnameTextBox"
        Me.PnameTextBox.Size = New System.Drawing.Size(746, 26)
        Me.PnameTextBox.TabIndex = 259
        Me.PnameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Enabled = False
        Me.PictureBox4.Location = New System.Drawing.Point(251, 259)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(742, 340)
        Me.PictureBox4.TabIndex = 372
        Me.PictureBox4.TabStop = False
        '
        'DmasterBindingSource
        '
        Me.DmasterBindingSource.DataMember = "dmaster"
        Me.DmasterBindingSource.DataSource = Me.Dentalrecords2012DataSet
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
        'DpatientTableAdapter
        '
        Me.DpatientTableAdapter.ClearBeforeFill = True
        '
        'DmasterTableAdapter
        '
        Me.DmasterTableAdapter.ClearBeforeFill = True
        '
        'dchartnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1138, 614)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Buttond14)
        Me.Controls.Add(Me.Buttond11)
        Me.Controls.Add(Me.Buttond28)
        Me.Controls.Add(Me.Buttond27)
        Me.Controls.Add(Me.Buttond26)
        Me.Controls.Add(Me.Buttond25)
        Me.Controls.Add(Me.Buttond24)
        Me.Controls.Add(Me.Buttond23)
        Me.Controls.Add(Me.Buttond22)
        Me.Controls.Add(Me.Buttond21)
        Me.Controls.Add(Me.Buttond19)
        Me.Controls.Add(Me.Buttond20)
        Me.Controls.Add(Me.Buttond18)
        Me.Controls.Add(Me.Buttond17)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Buttond16)
        Me.Controls.Add(Me.Buttond15)
        Me.Controls.Add(Me.Buttond13)
        Me.Controls.Add(Me.Buttond12)
        Me.Controls.Add(Me.Buttond10)
        Me.Controls.Add(Me.Buttond07)
        Me.Controls.Add(Me.Buttond08)
        Me.Controls.Add(Me.Buttond09)
        Me.Controls.Add(Me.Buttond04)
        Me.Controls.Add(Me.Buttond05)
        Me.Controls.Add(Me.Buttond06)
        Me.Controls.Add(Me.Buttond02)
        Me.Controls.Add(Me.Buttond03)
        Me.Controls.Add(Me.Buttond01)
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
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PnameTextBox)
        Me.Controls.Add(Me.PictureBox4)
        Me.Name = "dchartnew"
        Me.Text = "dchartnew"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
