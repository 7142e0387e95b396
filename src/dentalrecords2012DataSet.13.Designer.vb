Option Strict Off
Option Explicit On

' Old copy of dfamilyDataTable / dfamilyRow (14 columns, Short ID, Single dues, no lvisit).
' It repeats the members of the new copy in dentalrecords2012DataSet.vb, .9 and .10, so it stays out
' of the build (<Compile Remove> in WindowsApplication1.vbproj). Its unique parts (the DataSet class,
' the head of dfamilyDataTable and dfamilyRowChangeEvent) were moved to dentalrecords2012DataSet.Shell.Designer.vb.
Partial Public Class dentalrecords2012DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dfamilyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnphone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnphone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property familydueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilydue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property familiypaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamiliypaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fdetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dfamilyRow
            Get
                Return CType(Me.Rows(index),dfamilyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddfamilyRow(ByVal row As dfamilyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddfamilyRow( _
                    ByVal fname As String,  _
                    ByVal rdate As Date,  _
                    ByVal address As String,  _
                    ByVal city As String,  _
                    ByVal pin As String,  _
                    ByVal state As String,  _
                    ByVal country As String,  _
                    ByVal phone1 As String,  _
                    ByVal phone2 As String,  _
                    ByVal familydue As Single,  _
                    ByVal familiypaid As Single,  _
                    ByVal mail As Boolean,  _
                    ByVal fdetails As String) As dfamilyRow
            Dim rowdfamilyRow As dfamilyRow = CType(Me.NewRow,dfamilyRow)
            rowdfamilyRow.Item(1) = fname
            rowdfamilyRow.Item(2) = rdate
            rowdfamilyRow.Item(3) = address
            rowdfamilyRow.Item(4) = city
            rowdfamilyRow.Item(5) = pin
            rowdfamilyRow.Item(6) = state
            rowdfamilyRow.Item(7) = country
            rowdfamilyRow.Item(8) = phone1
            rowdfamilyRow.Item(9) = phone2
            rowdfamilyRow.Item(10) = familydue
            rowdfamilyRow.Item(11) = familiypaid
            rowdfamilyRow.Item(12) = mail
            rowdfamilyRow.Item(13) = fdetails
            Me.Rows.Add(rowdfamilyRow)
            Return rowdfamilyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dfamilyDataTable = CType(MyBase.Clone,dfamilyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dfamilyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnfname = MyBase.Columns("fname")
            Me.columnrdate = MyBase.Columns("rdate")
            Me.columnaddress = MyBase.Columns("address")
            Me.columncity = MyBase.Columns("city")
            Me.columnpin = MyBase.Columns("pin")
            Me.columnstate = MyBase.Columns("state")
            Me.columncountry = MyBase.Columns("country")
            Me.columnphone1 = MyBase.Columns("phone1")
            Me.columnphone2 = MyBase.Columns("phone2")
            Me.columnfamilydue = MyBase.Columns("familydue")
            Me.columnfamiliypaid = MyBase.Columns("familiypaid")
            Me.columnmail = MyBase.Columns("mail")
            Me.columnfdetails = MyBase.Columns("fdetails")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnfname = New Global.System.Data.DataColumn("fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfname)
            Me.columnrdate = New Global.System.Data.DataColumn("rdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrdate)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnpin = New Global.System.Data.DataColumn("pin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpin)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.columncountry = New Global.System.Data.DataColumn("country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry)
            Me.columnphone1 = New Global.System.Data.DataColumn("phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphone1)
            Me.columnphone2 = New Global.System.Data.DataColumn("phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphone2)
            Me.columnfamilydue = New Global.System.Data.DataColumn("familydue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilydue)
            Me.columnfamiliypaid = New Global.System.Data.DataColumn("familiypaid", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamiliypaid)
            Me.columnmail = New Global.System.Data.DataColumn("mail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail)
            Me.columnfdetails = New Global.System.Data.DataColumn("fdetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdetails)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdfamilyRow() As dfamilyRow
            Return CType(Me.NewRow,dfamilyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dfamilyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dfamilyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dfamilyRowChangedEvent) Is Nothing) Then
                RaiseEvent dfamilyRowChanged(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dfamilyRowChangingEvent) Is Nothing) Then
                RaiseEvent dfamilyRowChanging(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dfamilyRowDeletedEvent) Is Nothing) Then
                RaiseEvent dfamilyRowDeleted(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dfamilyRowDeletingEvent) Is Nothing) Then
                RaiseEvent dfamilyRowDeleting(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedfamilyRow(ByVal row As dfamilyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dentalrecords2012DataSet = New dentalrecords2012DataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dfamilyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dfamilyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledfamily = CType(Me.Table,dfamilyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Short
            Get
                Return CType(Me(Me.tabledfamily.IDColumn),Short)
            End Get
            Set
                Me(Me.tabledfamily.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fname() As String
            Get
                Return CType(Me(Me.tabledfamily.fnameColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rdate() As Date
            Get
                Return CType(Me(Me.tabledfamily.rdateColumn),Date)
            End Get
            Set
                Me(Me.tabledfamily.rdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Return CType(Me(Me.tabledfamily.addressColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Return CType(Me(Me.tabledfamily.cityColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pin() As String
            Get
                Return CType(Me(Me.tabledfamily.pinColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.pinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Return CType(Me(Me.tabledfamily.stateColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property country() As String
            Get
                Return CType(Me(Me.tabledfamily.countryColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone1() As String
            Get
                Return CType(Me(Me.tabledfamily.phone1Column),String)
            End Get
            Set
                Me(Me.tabledfamily.phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone2() As String
            Get
                Return CType(Me(Me.tabledfamily.phone2Column),String)
            End Get
            Set
                Me(Me.tabledfamily.phone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familydue() As Single
            Get
                Return CType(Me(Me.tabledfamily.familydueColumn),Single)
            End Get
            Set
                Me(Me.tabledfamily.familydueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familiypaid() As Single
            Get
                Return CType(Me(Me.tabledfamily.familiypaidColumn),Single)
            End Get
            Set
                Me(Me.tabledfamily.familiypaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As Boolean
            Get
                Return CType(Me(Me.tabledfamily.mailColumn),Boolean)
            End Get
            Set
                Me(Me.tabledfamily.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdetails() As String
            Get
                Return CType(Me(Me.tabledfamily.fdetailsColumn),String)
            End Get
            Set
                Me(Me.tabledfamily.fdetailsColumn) = value
            End Set
        End Property
    End Class
    
End Class
