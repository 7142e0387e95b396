<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMSinfo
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
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim UsernameLabel As System.Windows.Forms.Label
        Dim VdateLabel As System.Windows.Forms.Label
        Dim BaldateLabel As System.Windows.Forms.Label
        Dim SemailLabel As System.Windows.Forms.Label
        Dim SusernameLabel As System.Windows.Forms.Label
        Dim SpasswordLabel As System.Windows.Forms.Label
        Dim SmtpserverLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SMSinfo))
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.SMSdataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.VdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BaldateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SMSdataTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.SemailTextBox = New System.Windows.Forms.TextBox()
        Me.SusernameTextBox = New System.Windows.Forms.TextBox()
        Me.SpasswordTextBox = New System.Windows.Forms.TextBox()
        Me.SmtpserverTextBox = New System.Windows.Forms.TextBox()
        PasswordLabel = New System.Windows.Forms.Label()
        UsernameLabel = New System.Windows.Forms.Label()
        VdateLabel = New System.Windows.Forms.Label()
        BaldateLabel = New System.Windows.Forms.Label()
        SemailLabel = New System.Windows.Forms.Label()
        SusernameLabel = New System.Windows.Forms.Label()
        SpasswordLabel = New System.Windows.Forms.Label()
        SmtpserverLabel = New System.Windows.Forms.Label()
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(12, 111)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(79, 13)
        PasswordLabel.TabIndex = 1
        PasswordLabel.Text = "SMS Password"
        '
        'UsernameLabel
        '
        UsernameLabel.AutoSize = True
        UsernameLabel.Location = New System.Drawing.Point(12, 80)
        UsernameLabel.Name = "UsernameLabel"
        UsernameLabel.Size = New System.Drawing.Size(86, 13)
        UsernameLabel.TabIndex = 5
        UsernameLabel.Text = "SMS User Name"
        '
        'VdateLabel
        '
        VdateLabel.AutoSize = True
        VdateLabel.Location = New System.Drawing.Point(214, 108)
        VdateLabel.Name = "VdateLabel"
        VdateLabel.Size = New System.Drawing.Size(40, 13)
        VdateLabel.TabIndex = 9
        VdateLabel.Text = "Validity"
        '
        'BaldateLabel
        '
        BaldateLabel.AutoSize = True
        BaldateLabel.Location = New System.Drawing.Point(214, 80)
        BaldateLabel.Name = "BaldateLabel"
        BaldateLabel.Size = New System.Drawing.Size(72, 13)
        BaldateLabel.TabIndex = 11
        BaldateLabel.Text = "Balance Date"
        '
        'SemailLabel
        '
        SemailLabel.AutoSize = True
        SemailLabel.Location = New System.Drawing.Point(14, 140)
        SemailLabel.Name = "SemailLabel"
        SemailLabel.Size = New System.Drawing.Size(71, 13)
        SemailLabel.TabIndex = 111
        SemailLabel.Text = "Your Email ID"
        '
        'SusernameLabel
        '
        SusernameLabel.AutoSize = True
        SusernameLabel.Location = New System.Drawing.Point(-3, 167)
        SusernameLabel.Name = "SusernameLabel"
        SusernameLabel.Size = New System.Drawing.Size(94, 13)
        SusernameLabel.TabIndex = 112
        SusernameLabel.Text = "Server User Name"
        '
        'SpasswordLabel
        '
        SpasswordLabel.AutoSize = True
        SpasswordLabel.Location = New System.Drawing.Point(214, 136)
        SpasswordLabel.Name = "SpasswordLabel"
        SpasswordLabel.Size = New System.Drawing.Size(53, 13)
        SpasswordLabel.TabIndex = 113
        SpasswordLabel.Text = "Password"
        '
        'SmtpserverLabel
        '
        SmtpserverLabel.AutoSize = True
        SmtpserverLabel.Location = New System.Drawing.Point(212, 168)
        SmtpserverLabel.Name = "SmtpserverLabel"
        SmtpserverLabel.Size = New System.Drawing.Size(71, 13)
        SmtpserverLabel.TabIndex = 114
        SmtpserverLabel.Text = "SMTP Server"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(97, 104)
        Me.PasswordTextBox.MaxLength = 10
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox.TabIndex = 1
        '
        'SMSdataBindingSource
        '
        Me.SMSdataBindingSource.DataMember = "SMSdata"
        Me.SMSdataBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'Dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "username", True))
        Me.UsernameTextBox.Location = New System.Drawing.Point(97, 74)
        Me.UsernameTextBox.MaxLength = 10
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UsernameTextBox.TabIndex = 0
        '
        'VdateDateTimePicker
        '
        Me.VdateDateTimePicker.Location = New System.Drawing.Point(292, 102)
        Me.VdateDateTimePicker.Name = "VdateDateTimePicker"
        Me.VdateDateTimePicker.Size = New System.Drawing.Size(132, 20)
        Me.VdateDateTimePicker.TabIndex = 3
        '
        'BaldateDateTimePicker
        '
        Me.BaldateDateTimePicker.Location = New System.Drawing.Point(292, 74)
        Me.BaldateDateTimePicker.Name = "BaldateDateTimePicker"
        Me.BaldateDateTimePicker.Size = New System.Drawing.Size(132, 20)
        Me.BaldateDateTimePicker.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(1, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(648, 43)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "SMS/Email  Information Panel"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Segoe Marker", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 256)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(412, 46)
        Me.Button2.TabIndex = 107
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Khaki
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(430, 71)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(219, 228)
        Me.Button1.TabIndex = 106
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Segoe Marker", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(12, 205)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 40)
        Me.Button3.TabIndex = 108
        Me.Button3.Text = "Check Balance"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Khaki
        Me.Button4.Font = New System.Drawing.Font("Segoe Marker", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(97, 205)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 36)
        Me.Button4.TabIndex = 109
        Me.Button4.Text = " "
        Me.Button4.UseVisualStyleBackColor = False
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
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.labmasterTableAdapter = Nothing
        Me.TableAdapterManager.LabworkTableAdapter = Nothing
        Me.TableAdapterManager.medicalhelpTableAdapter = Nothing
        Me.TableAdapterManager.rxtypesTableAdapter = Nothing
        Me.TableAdapterManager.SMSdataTableAdapter = Me.SMSdataTableAdapter
        Me.TableAdapterManager.trplanTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(589, 16)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(46, 20)
        Me.IDTextBox.TabIndex = 111
        '
        'SemailTextBox
        '
        Me.SemailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "semail", True))
        Me.SemailTextBox.Location = New System.Drawing.Point(97, 133)
        Me.SemailTextBox.Name = "SemailTextBox"
        Me.SemailTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SemailTextBox.TabIndex = 112
        '
        'SusernameTextBox
        '
        Me.SusernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "susername", True))
        Me.SusernameTextBox.Location = New System.Drawing.Point(97, 164)
        Me.SusernameTextBox.Name = "SusernameTextBox"
        Me.SusernameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SusernameTextBox.TabIndex = 113
        '
        'SpasswordTextBox
        '
        Me.SpasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "spassword", True))
        Me.SpasswordTextBox.Location = New System.Drawing.Point(292, 133)
        Me.SpasswordTextBox.MaxLength = 10
        Me.SpasswordTextBox.Name = "SpasswordTextBox"
        Me.SpasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SpasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SpasswordTextBox.TabIndex = 114
        '
        'SmtpserverTextBox
        '
        Me.SmtpserverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSdataBindingSource, "smtpserver", True))
        Me.SmtpserverTextBox.Location = New System.Drawing.Point(292, 165)
        Me.SmtpserverTextBox.Name = "SmtpserverTextBox"
        Me.SmtpserverTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SmtpserverTextBox.TabIndex = 115
        '
        'SMSinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 314)
        Me.Controls.Add(SmtpserverLabel)
        Me.Controls.Add(Me.SmtpserverTextBox)
        Me.Controls.Add(SpasswordLabel)
        Me.Controls.Add(Me.SpasswordTextBox)
        Me.Controls.Add(SusernameLabel)
        Me.Controls.Add(Me.SusernameTextBox)
        Me.Controls.Add(SemailLabel)
        Me.Controls.Add(Me.SemailTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(BaldateLabel)
        Me.Controls.Add(Me.BaldateDateTimePicker)
        Me.Controls.Add(VdateLabel)
        Me.Controls.Add(Me.VdateDateTimePicker)
        Me.Controls.Add(UsernameLabel)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(PasswordLabel)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Name = "SMSinfo"
        Me.Text = "SMS Information Panel"
        CType(Me.SMSdataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BaldateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents SMSdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSdataTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SusernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SmtpserverTextBox As System.Windows.Forms.TextBox

End Class
