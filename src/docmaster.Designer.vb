<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class docmaster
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
        Dim OpnameLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim OemailLabel As System.Windows.Forms.Label
        Dim SendemailLabel As System.Windows.Forms.Label
        Dim SendtomasterLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(docmaster))
        Me.DenapptDataSet = New WindowsApplication1.denapptDataSet
        Me.OpnameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpnameTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager
        Me.OpnameBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OpnameBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.OpnameTextBox = New System.Windows.Forms.TextBox
        Me.MobileTextBox = New System.Windows.Forms.TextBox
        Me.OemailTextBox = New System.Windows.Forms.TextBox
        Me.SendemailCheckBox = New System.Windows.Forms.CheckBox
        Me.SendtomasterCheckBox = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        OpnameLabel = New System.Windows.Forms.Label
        MobileLabel = New System.Windows.Forms.Label
        OemailLabel = New System.Windows.Forms.Label
        SendemailLabel = New System.Windows.Forms.Label
        SendtomasterLabel = New System.Windows.Forms.Label
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpnameBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpnameBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpnameLabel
        '
        OpnameLabel.AutoSize = True
        OpnameLabel.Location = New System.Drawing.Point(4, 89)
        OpnameLabel.Name = "OpnameLabel"
        OpnameLabel.Size = New System.Drawing.Size(39, 13)
        OpnameLabel.TabIndex = 4
        OpnameLabel.Text = "Doctor"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(4, 113)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(38, 13)
        MobileLabel.TabIndex = 6
        MobileLabel.Text = "Mobile"
        '
        'OemailLabel
        '
        OemailLabel.AutoSize = True
        OemailLabel.Location = New System.Drawing.Point(4, 140)
        OemailLabel.Name = "OemailLabel"
        OemailLabel.Size = New System.Drawing.Size(32, 13)
        OemailLabel.TabIndex = 8
        OemailLabel.Text = "Email"
        '
        'SendemailLabel
        '
        SendemailLabel.AutoSize = True
        SendemailLabel.Location = New System.Drawing.Point(4, 167)
        SendemailLabel.Name = "SendemailLabel"
        SendemailLabel.Size = New System.Drawing.Size(99, 13)
        SendemailLabel.TabIndex = 11
        SendemailLabel.Text = "Recieve Daily SMS"
        '
        'SendtomasterLabel
        '
        SendtomasterLabel.AutoSize = True
        SendtomasterLabel.Location = New System.Drawing.Point(4, 197)
        SendtomasterLabel.Name = "SendtomasterLabel"
        SendtomasterLabel.Size = New System.Drawing.Size(107, 13)
        SendtomasterLabel.TabIndex = 13
        SendtomasterLabel.Text = "Send SMS to Primary"
        '
        'DenapptDataSet
        '
        Me.DenapptDataSet.DataSetName = "denapptDataSet"
        Me.DenapptDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpnameBindingSource
        '
        Me.OpnameBindingSource.DataMember = "opname"
        Me.OpnameBindingSource.DataSource = Me.DenapptDataSet
        '
        'OpnameTableAdapter
        '
        Me.OpnameTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dappointTableAdapter = Nothing
        Me.TableAdapterManager.holidaysTableAdapter = Nothing
        Me.TableAdapterManager.opnameTableAdapter = Me.OpnameTableAdapter
        Me.TableAdapterManager.slotmasterTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OpnameBindingNavigator
        '
        Me.OpnameBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OpnameBindingNavigator.BindingSource = Me.OpnameBindingSource
        Me.OpnameBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OpnameBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OpnameBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OpnameBindingNavigatorSaveItem})
        Me.OpnameBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.OpnameBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OpnameBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OpnameBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OpnameBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OpnameBindingNavigator.Name = "OpnameBindingNavigator"
        Me.OpnameBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OpnameBindingNavigator.Size = New System.Drawing.Size(575, 25)
        Me.OpnameBindingNavigator.TabIndex = 0
        Me.OpnameBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'OpnameBindingNavigatorSaveItem
        '
        Me.OpnameBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpnameBindingNavigatorSaveItem.Image = CType(resources.GetObject("OpnameBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OpnameBindingNavigatorSaveItem.Name = "OpnameBindingNavigatorSaveItem"
        Me.OpnameBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.OpnameBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpnameBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(670, 2)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(49, 20)
        Me.IDTextBox.TabIndex = 3
        '
        'OpnameTextBox
        '
        Me.OpnameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.OpnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpnameBindingSource, "opname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OpnameTextBox.Location = New System.Drawing.Point(58, 86)
        Me.OpnameTextBox.MaxLength = 30
        Me.OpnameTextBox.Name = "OpnameTextBox"
        Me.OpnameTextBox.Size = New System.Drawing.Size(335, 20)
        Me.OpnameTextBox.TabIndex = 5
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpnameBindingSource, "mobile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MobileTextBox.Location = New System.Drawing.Point(58, 113)
        Me.MobileTextBox.MaxLength = 15
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MobileTextBox.TabIndex = 7
        '
        'OemailTextBox
        '
        Me.OemailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpnameBindingSource, "oemail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OemailTextBox.Location = New System.Drawing.Point(58, 137)
        Me.OemailTextBox.MaxLength = 100
        Me.OemailTextBox.Name = "OemailTextBox"
        Me.OemailTextBox.Size = New System.Drawing.Size(335, 20)
        Me.OemailTextBox.TabIndex = 9
        '
        'SendemailCheckBox
        '
        Me.SendemailCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OpnameBindingSource, "sendemail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.SendemailCheckBox.Location = New System.Drawing.Point(121, 162)
        Me.SendemailCheckBox.Name = "SendemailCheckBox"
        Me.SendemailCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.SendemailCheckBox.TabIndex = 12
        Me.SendemailCheckBox.Text = "Check if Yes"
        Me.SendemailCheckBox.UseVisualStyleBackColor = True
        '
        'SendtomasterCheckBox
        '
        Me.SendtomasterCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OpnameBindingSource, "sendtomaster", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.SendtomasterCheckBox.Location = New System.Drawing.Point(121, 192)
        Me.SendtomasterCheckBox.Name = "SendtomasterCheckBox"
        Me.SendtomasterCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.SendtomasterCheckBox.TabIndex = 14
        Me.SendtomasterCheckBox.Text = "Check if Yes"
        Me.SendtomasterCheckBox.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(0, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(575, 43)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Doctors Master Panel"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Khaki
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(433, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 145)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Only the first 12 doctors will be used. The first record is for the Principal Doc" & _
            "tor. Do not make more than 12 records"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'docmaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 252)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(SendtomasterLabel)
        Me.Controls.Add(Me.SendtomasterCheckBox)
        Me.Controls.Add(SendemailLabel)
        Me.Controls.Add(Me.SendemailCheckBox)
        Me.Controls.Add(OemailLabel)
        Me.Controls.Add(Me.OemailTextBox)
        Me.Controls.Add(MobileLabel)
        Me.Controls.Add(Me.MobileTextBox)
        Me.Controls.Add(OpnameLabel)
        Me.Controls.Add(Me.OpnameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.OpnameBindingNavigator)
        Me.Name = "docmaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Doctors Master"
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpnameBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpnameBindingNavigator.ResumeLayout(False)
        Me.OpnameBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DenapptDataSet As WindowsApplication1.denapptDataSet
    Friend WithEvents OpnameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpnameTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OpnameBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents OpnameBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OemailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SendemailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SendtomasterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
