' Declares the fields of a Windows Forms window: a large set of Label controls, two GroupBox
' containers, and typed DataSets, BindingSources and TableAdapters for two separate databases. The
' class is Partial, so these fields belong to the same weekappt class as any other Partial
' weekappt declaration in the project, and code there reads and writes them directly. Every field
' here is only declared. Reference-typed fields stay Nothing until something constructs and
' assigns them, so touching one earlier raises NullReferenceException. The Date fields instead
' start at their default value.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class weekappt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components. It is Nothing until assigned, so code that disposes
    ''' components through it must test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each Label field is Friend, so other code in the same assembly can set its Text or colors
    ''' directly. Each is also WithEvents, so methods can attach to its events with a Handles
    ''' clause. Reassigning one of these fields moves those handlers from the old label to the new
    ''' one. Code that builds a control name as a string and looks it up in a Controls collection
    ''' must match these names exactly as declared.
    ''' </summary>
    Friend WithEvents D5C203 As System.Windows.Forms.Label
    Friend WithEvents D5C109 As System.Windows.Forms.Label
    Friend WithEvents D5C102 As System.Windows.Forms.Label
    Friend WithEvents D5C202 As System.Windows.Forms.Label
    Friend WithEvents D5C108 As System.Windows.Forms.Label
    Friend WithEvents D5C107 As System.Windows.Forms.Label
    Friend WithEvents D5C201 As System.Windows.Forms.Label
    Friend WithEvents D5C110 As System.Windows.Forms.Label
    Friend WithEvents D5C111 As System.Windows.Forms.Label
    Friend WithEvents D5C118 As System.Windows.Forms.Label
    Friend WithEvents D5C117 As System.Windows.Forms.Label
    Friend WithEvents D5C116 As System.Windows.Forms.Label
    Friend WithEvents D5C115 As System.Windows.Forms.Label
    Friend WithEvents D5C114 As System.Windows.Forms.Label
    Friend WithEvents D5C112 As System.Windows.Forms.Label
    Friend WithEvents D5C113 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox container. Hiding, disabling or moving a GroupBox does the same to every control
    ''' placed inside it, so one call can switch a whole block of labels at once.
    ''' </summary>
    Friend WithEvents Day6 As System.Windows.Forms.GroupBox
    Friend WithEvents D6C320 As System.Windows.Forms.Label
    Friend WithEvents D6C220 As System.Windows.Forms.Label
    Friend WithEvents D6C310 As System.Windows.Forms.Label
    Friend WithEvents D6C210 As System.Windows.Forms.Label
    Friend WithEvents D6C319 As System.Windows.Forms.Label
    Friend WithEvents D6C219 As System.Windows.Forms.Label
    Friend WithEvents D6C309 As System.Windows.Forms.Label
    Friend WithEvents D6C209 As System.Windows.Forms.Label
    Friend WithEvents D6C318 As System.Windows.Forms.Label
    Friend WithEvents D6C218 As System.Windows.Forms.Label
    Friend WithEvents D6C308 As System.Windows.Forms.Label
    Friend WithEvents D6C208 As System.Windows.Forms.Label
    Friend WithEvents D6C317 As System.Windows.Forms.Label
    Friend WithEvents D6C217 As System.Windows.Forms.Label
    Friend WithEvents D6C316 As System.Windows.Forms.Label
    Friend WithEvents D6C216 As System.Windows.Forms.Label
    Friend WithEvents D6C307 As System.Windows.Forms.Label
    Friend WithEvents D6C207 As System.Windows.Forms.Label
    Friend WithEvents D6C315 As System.Windows.Forms.Label
    Friend WithEvents D6C215 As System.Windows.Forms.Label
    Friend WithEvents D6C314 As System.Windows.Forms.Label
    Friend WithEvents D6C101 As System.Windows.Forms.Label
    Friend WithEvents D6C313 As System.Windows.Forms.Label
    Friend WithEvents D6C214 As System.Windows.Forms.Label
    Friend WithEvents D6C306 As System.Windows.Forms.Label
    Friend WithEvents D6C120 As System.Windows.Forms.Label
    Friend WithEvents D6C312 As System.Windows.Forms.Label
    Friend WithEvents D6C213 As System.Windows.Forms.Label
    Friend WithEvents D6C311 As System.Windows.Forms.Label
    Friend WithEvents DD6C206 As System.Windows.Forms.Label
    Friend WithEvents D6C305 As System.Windows.Forms.Label
    Friend WithEvents D6C212 As System.Windows.Forms.Label
    Friend WithEvents D6C304 As System.Windows.Forms.Label
    Friend WithEvents D6C106 As System.Windows.Forms.Label
    Friend WithEvents D6C303 As System.Windows.Forms.Label
    Friend WithEvents D6C211 As System.Windows.Forms.Label
    Friend WithEvents D6C302 As System.Windows.Forms.Label
    Friend WithEvents D6C205 As System.Windows.Forms.Label
    Friend WithEvents D6C301 As System.Windows.Forms.Label
    Friend WithEvents D6C119 As System.Windows.Forms.Label
    Friend WithEvents D6C105 As System.Windows.Forms.Label
    Friend WithEvents D6C204 As System.Windows.Forms.Label
    Friend WithEvents D6C103 As System.Windows.Forms.Label
    Friend WithEvents D6C104 As System.Windows.Forms.Label
    Friend WithEvents D6C203 As System.Windows.Forms.Label
    Friend WithEvents D6C109 As System.Windows.Forms.Label
    Friend WithEvents D6C102 As System.Windows.Forms.Label
    Friend WithEvents D6C202 As System.Windows.Forms.Label
    Friend WithEvents D6C108 As System.Windows.Forms.Label
    Friend WithEvents D6C107 As System.Windows.Forms.Label
    Friend WithEvents D6C201 As System.Windows.Forms.Label
    Friend WithEvents D6C110 As System.Windows.Forms.Label
    Friend WithEvents D6C111 As System.Windows.Forms.Label
    Friend WithEvents D6C118 As System.Windows.Forms.Label
    Friend WithEvents D6C117 As System.Windows.Forms.Label
    Friend WithEvents D6C116 As System.Windows.Forms.Label
    Friend WithEvents D6C115 As System.Windows.Forms.Label
    Friend WithEvents D6C114 As System.Windows.Forms.Label
    Friend WithEvents D6C112 As System.Windows.Forms.Label
    Friend WithEvents D6C113 As System.Windows.Forms.Label
    ''' <summary>
    ''' Another GroupBox container. Because it is WithEvents like the first, its own events can also
    ''' be handled through a Handles clause.
    ''' </summary>
    Friend WithEvents Day7 As System.Windows.Forms.GroupBox
    Friend WithEvents D7C320 As System.Windows.Forms.Label
    Friend WithEvents D7C220 As System.Windows.Forms.Label
    Friend WithEvents D7C310 As System.Windows.Forms.Label
    Friend WithEvents D7C210 As System.Windows.Forms.Label
    Friend WithEvents D7C319 As System.Windows.Forms.Label
    Friend WithEvents D7C219 As System.Windows.Forms.Label
    Friend WithEvents D7C309 As System.Windows.Forms.Label
    Friend WithEvents D7C209 As System.Windows.Forms.Label
    Friend WithEvents D7C318 As System.Windows.Forms.Label
    Friend WithEvents D7C218 As System.Windows.Forms.Label
    Friend WithEvents D7C308 As System.Windows.Forms.Label
    Friend WithEvents D7C208 As System.Windows.Forms.Label
    Friend WithEvents D7C317 As System.Windows.Forms.Label
    Friend WithEvents D7C217 As System.Windows.Forms.Label
    Friend WithEvents D7C316 As System.Windows.Forms.Label
    Friend WithEvents D7C216 As System.Windows.Forms.Label
    Friend WithEvents D7C307 As System.Windows.Forms.Label
    Friend WithEvents D7C207 As System.Windows.Forms.Label
    Friend WithEvents D7C315 As System.Windows.Forms.Label
    Friend WithEvents D7C215 As System.Windows.Forms.Label
    Friend WithEvents D7C314 As System.Windows.Forms.Label
    Friend WithEvents D7C101 As System.Windows.Forms.Label
    Friend WithEvents D7C313 As System.Windows.Forms.Label
    Friend WithEvents D7C214 As System.Windows.Forms.Label
    Friend WithEvents D7C306 As System.Windows.Forms.Label
    Friend WithEvents D7C120 As System.Windows.Forms.Label
    Friend WithEvents D7C312 As System.Windows.Forms.Label
    Friend WithEvents D7C213 As System.Windows.Forms.Label
    Friend WithEvents D7C311 As System.Windows.Forms.Label
    Friend WithEvents D7C206 As System.Windows.Forms.Label
    Friend WithEvents D7C305 As System.Windows.Forms.Label
    Friend WithEvents D7C212 As System.Windows.Forms.Label
    Friend WithEvents D7C304 As System.Windows.Forms.Label
    Friend WithEvents D7C106 As System.Windows.Forms.Label
    Friend WithEvents D7C303 As System.Windows.Forms.Label
    Friend WithEvents D7C211 As System.Windows.Forms.Label
    Friend WithEvents D7C302 As System.Windows.Forms.Label
    Friend WithEvents D7C205 As System.Windows.Forms.Label
    Friend WithEvents D7C301 As System.Windows.Forms.Label
    Friend WithEvents D7C119 As System.Windows.Forms.Label
    Friend WithEvents D7C105 As System.Windows.Forms.Label
    Friend WithEvents D7C204 As System.Windows.Forms.Label
    Friend WithEvents D7C103 As System.Windows.Forms.Label
    Friend WithEvents D7C104 As System.Windows.Forms.Label
    Friend WithEvents D7C203 As System.Windows.Forms.Label
    Friend WithEvents D7C109 As System.Windows.Forms.Label
    Friend WithEvents D7C102 As System.Windows.Forms.Label
    Friend WithEvents D7C202 As System.Windows.Forms.Label
    Friend WithEvents D7C108 As System.Windows.Forms.Label
    Friend WithEvents D7C107 As System.Windows.Forms.Label
    Friend WithEvents D7C201 As System.Windows.Forms.Label
    Friend WithEvents D7C110 As System.Windows.Forms.Label
    Friend WithEvents D7C111 As System.Windows.Forms.Label
    Friend WithEvents D7C118 As System.Windows.Forms.Label
    Friend WithEvents D7C117 As System.Windows.Forms.Label
    Friend WithEvents D7C116 As System.Windows.Forms.Label
    Friend WithEvents D7C115 As System.Windows.Forms.Label
    Friend WithEvents D7C114 As System.Windows.Forms.Label
    Friend WithEvents D7C112 As System.Windows.Forms.Label
    Friend WithEvents D7C113 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed DataSet that holds the tables filled by the denappt table adapters below. The form
    ''' keeps a single instance, so rows loaded by any of those adapters stay in memory until that
    ''' table is cleared or filled again.
    ''' </summary>
    Friend WithEvents DenapptDataSet As WindowsApplication1.denapptDataSet
    ''' <summary>
    ''' A BindingSource sits between a dataset table and the controls bound to it. Its Position and
    ''' Current track one row, and changing its Filter or Sort changes what the bound controls see
    ''' without altering the DataSet itself.
    ''' </summary>
    Friend WithEvents DappointBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Table adapter whose Fill loads rows into its table in DenapptDataSet and whose Update writes
    ''' changed rows back. Both calls reach the database, so they throw if the connection cannot be
    ''' opened.
    ''' </summary>
    Friend WithEvents DappointTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.dappointTableAdapter
    ''' <summary>
    ''' Manager whose UpdateAll saves changes through the denappt table adapters in one ordered
    ''' pass. Its adapter properties are typed to adapters of denapptDataSet, so the other database
    ''' needs the separate manager declared further down.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager
    Friend WithEvents HolidaysTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.holidaysTableAdapter
    Friend WithEvents HolidaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpnameTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter
    Friend WithEvents OpnameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlotmasterTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter
    Friend WithEvents SlotmasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Second typed DataSet, separate from DenapptDataSet. A DataRelation cannot join tables that
    ''' sit in different DataSets, so any link between rows of the two has to be made by comparing
    ''' values in code.
    ''' </summary>
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    ''' <summary>
    ''' BindingSource for patient rows. Because its data lives in Dentalrecords2012DataSet,
    ''' refreshing the denappt tables does not update what this source exposes, and the reverse is
    ''' also true.
    ''' </summary>
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    ''' <summary>
    ''' Manager for the Dentalrecords2012DataSet adapters. It is kept apart from TableAdapterManager
    ''' because each manager type only accepts adapters from its own dataset's adapter namespace.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Date is a value type, so each of these fields starts as Date.MinValue rather than Nothing.
    ''' Any comparison made before a field is assigned works against that minimum value.
    ''' </summary>
    Private wdate2 As Date
    Private wdate3 As Date
    Private wdate4 As Date
    Private wdate5 As Date
    Private wdate6 As Date
    Private wdate7 As Date
    ''' <summary>
    ''' ToolTip component. Calling SetToolTip with a label attaches hover text to that label, which
    ''' can show more than fits in its visible area.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
