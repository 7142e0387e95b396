' Declares the controls and data components of a Windows Forms form, for its designer-generated
' half: buttons, a date picker, text boxes, a list box, a picture box, binding sources and
' typed-dataset table adapters. WithEvents lets handlers in the form's other partial code attach
' to these objects' events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class dchartnew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Binding sources sit between dataset tables and bound controls, and they track the current
    ''' row of each table.
    ''' </summary>
    Friend WithEvents DmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChartTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.chartTableAdapter
    ''' <summary>
    ''' Coordinates saving changes through the separate table adapters, in the order that their
    ''' relations require.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents DmasterTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dmasterTableAdapter

    ''' <summary>
    ''' A Dim at class level makes this field private to the form.
    ''' </summary>
    Dim mpath As String

End Class
