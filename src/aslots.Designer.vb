<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aslots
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim TimeslotLabel As System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SlotmasterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SlotmasterBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.TimeslotTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SlotmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DenapptDataSet = New WindowsApplication1.denapptDataSet()
        Me.SlotmasterTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager()
        IDLabel = New System.Windows.Forms.Label()
        TimeslotLabel = New System.Windows.Forms.Label()
        CType(Me.SlotmasterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SlotmasterBindingNavigator.SuspendLayout()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(230, 83)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(18, 13)
        IDLabel.TabIndex = 2
        IDLabel.Text = "ID"
        '
        'TimeslotLabel
        '
        TimeslotLabel.AutoSize = True
        TimeslotLabel.Location = New System.Drawing.Point(230, 110)
        TimeslotLabel.Name = "TimeslotLabel"
        TimeslotLabel.Size = New System.Drawing.Size(51, 13)
        TimeslotLabel.TabIndex = 4
        TimeslotLabel.Text = "Time Slot"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Info
        Me.Button5.Font = New System.Drawing.Font("Segoe Marker", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(0, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(500, 43)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Appointment Time Slots"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'SlotmasterBindingNavigator
        '
        Me.SlotmasterBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SlotmasterBindingNavigator.BindingSource = Me.SlotmasterBindingSource
        Me.SlotmasterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SlotmasterBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SlotmasterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SlotmasterBindingNavigatorSaveItem})
        Me.SlotmasterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SlotmasterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SlotmasterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SlotmasterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SlotmasterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SlotmasterBindingNavigator.Name = "SlotmasterBindingNavigator"
        Me.SlotmasterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SlotmasterBindingNavigator.Size = New System.Drawing.Size(500, 25)
        Me.SlotmasterBindingNavigator.TabIndex = 0
        Me.SlotmasterBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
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
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Move previous"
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
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'SlotmasterBindingNavigatorSaveItem
        '
        Me.SlotmasterBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SlotmasterBindingNavigatorSaveItem.Name = "SlotmasterBindingNavigatorSaveItem"
        Me.SlotmasterBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.SlotmasterBindingSource
        Me.ListBox1.DisplayMember = "timeslot"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 80)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 420)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.ValueMember = "ID"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SlotmasterBindingSource, "ID", True))
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(290, 80)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(49, 20)
        Me.IDTextBox.TabIndex = 3
        '
        'TimeslotTextBox
        '
        Me.TimeslotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SlotmasterBindingSource, "timeslot", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TimeslotTextBox.Location = New System.Drawing.Point(290, 107)
        Me.TimeslotTextBox.MaxLength = 50
        Me.TimeslotTextBox.Name = "TimeslotTextBox"
        Me.TimeslotTextBox.Size = New System.Drawing.Size(198, 20)
        Me.TimeslotTextBox.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Khaki
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Segoe Marker", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(230, 145)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(258, 100)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Only the first 20 time slots, in ID order, are shown in the appointment diary. The time slot text is the time shown and sent by SMS"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SlotmasterBindingSource
        '
        Me.SlotmasterBindingSource.DataMember = "slotmaster"
        Me.SlotmasterBindingSource.DataSource = Me.DenapptDataSet
        '
        'DenapptDataSet
        '
        Me.DenapptDataSet.DataSetName = "denapptDataSet"
        Me.DenapptDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SlotmasterTableAdapter
        '
        Me.SlotmasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dappointTableAdapter = Nothing
        Me.TableAdapterManager.holidaysTableAdapter = Nothing
        Me.TableAdapterManager.opnameTableAdapter = Nothing
        Me.TableAdapterManager.slotmasterTableAdapter = Me.SlotmasterTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'aslots
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 512)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(TimeslotLabel)
        Me.Controls.Add(Me.TimeslotTextBox)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.SlotmasterBindingNavigator)
        Me.Name = "aslots"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Appointment Slots"
        CType(Me.SlotmasterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SlotmasterBindingNavigator.ResumeLayout(False)
        Me.SlotmasterBindingNavigator.PerformLayout()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SlotmasterBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SlotmasterBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeslotTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SlotmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DenapptDataSet As WindowsApplication1.denapptDataSet
    Friend WithEvents SlotmasterTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager
End Class
