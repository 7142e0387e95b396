' Defines a typed DataSet whose nested tables expose each column as a property backed by a field
' and each row as a typed row object. A table fills those column fields in one of two ways.
' InitClass creates the columns for a new table, and InitVars finds existing columns by name after
' cloning or deserialization. Every column property depends on one of the two having run. NewRow
' routes through NewRowFromBuilder, so casts to the typed row class succeed. The base DataTable
' change hooks are forwarded to typed events. GetTypedTableSchema supplies the XML schema used
' when a table is serialized alone.
Option Strict Off
Option Explicit On

Partial Public Class dentalrecords2012DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dfamilyDataTable
        Inherits Global.System.Data.TypedTableBase(Of dfamilyRow)
        
        ''' <summary>
        ''' Holds the "lvisit" column object. It is Nothing until InitClass or InitVars assigns it,
        ''' and after that it is whatever the last of those calls stored.
        ''' </summary>
        Private columnlvisit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns the cached column object, so callers can read row values by column without
        ''' repeating the name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property phone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnphone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property phone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnphone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property familydueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilydue
            End Get
        End Property
        
        ''' <summary>
        ''' The column is spelled "familiypaid" in InitClass and InitVars, so any lookup by name
        ''' must use that exact spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property familiypaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamiliypaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lvisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlvisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fdetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdetails
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can exceed the number of visible records.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 makes Rows throw. The cast succeeds because every row in
        ''' this table is built by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dfamilyRow
            Get
                Return CType(Me.Rows(index),dfamilyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised only by the OnRow* overrides below, which wrap the base event arguments in a
        ''' dfamilyRowChangeEvent carrying the typed row and its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dfamilyRowChanging As dfamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dfamilyRowChanged As dfamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dfamilyRowDeleting As dfamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dfamilyRowDeleted As dfamilyRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewdfamilyRow and must not already be attached.
        ''' Adding a foreign or already added row, or one whose ID duplicates an existing key, makes
        ''' Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddfamilyRow(ByVal row As dfamilyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddfamilyRow(ByVal fname As String, ByVal rdate As Date, ByVal address As String, ByVal city As String, ByVal pin As String, ByVal state As String, ByVal country As String, ByVal phone1 As String, ByVal phone2 As String, ByVal familydue As Integer, ByVal familiypaid As Integer, ByVal mail As Boolean, ByVal lvisit As Date, ByVal fdetails As String) As dfamilyRow
            ' NewRow goes through NewRowFromBuilder, so this cast to dfamilyRow cannot fail.
            Dim rowdfamilyRow As dfamilyRow = CType(Me.NewRow,dfamilyRow)
            ' Positions must match the column order created in InitClass: ID first, then the 14
            ' parameters in declaration order. Nothing in the ID slot lets the auto-increment
            ' assign the key, so on an empty table the first call gets ID -1 and the second gets
            ' -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, fname, rdate, address, city, pin, state, country, phone1, phone2, familydue, familiypaid, mail, lvisit, fdetails}
            ' Assigning ItemArray enforces MaxLength and the column types. For example, a phone1
            ' value longer than 15 characters is rejected here, before the row is added.
            rowdfamilyRow.ItemArray = columnValuesArray
            ' The row only becomes part of the table and visible to FindByID after this Add
            ' succeeds. Add also fires the Changing and Changed events below.
            Me.Rows.Add(rowdfamilyRow)
            Return rowdfamilyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As dfamilyRow
            ' Rows.Find searches the primary key, which the UniqueConstraint in InitClass sets on
            ' ID. It returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),dfamilyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the data, and it builds the copy through
            ' CreateInstance, so the result is already a dfamilyDataTable.
            Dim cln As dfamilyDataTable = CType(MyBase.Clone,dfamilyDataTable)
            ' The clone's column fields are still empty at this point. InitVars binds them to the
            ' clone's own columns; without it, every column property on the copy would return
            ' Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this to get the typed class rather than a plain
            ' DataTable, which the cast in Clone depends on.
            Return New dfamilyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds the fields by column name to columns that already exist. A name absent from
            ' the table leaves its field Nothing rather than throwing, so renaming a column must
            ' be mirrored here and in InitClass.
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
            Me.columnlvisit = MyBase.Columns("lvisit")
            Me.columnfdetails = MyBase.Columns("fdetails")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray positions that
            ' AdddfamilyRow fills, so reordering these lines shifts every value in that array.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnfamilydue = New Global.System.Data.DataColumn("familydue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilydue)
            Me.columnfamiliypaid = New Global.System.Data.DataColumn("familiypaid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamiliypaid)
            Me.columnmail = New Global.System.Data.DataColumn("mail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail)
            Me.columnlvisit = New Global.System.Data.DataColumn("lvisit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlvisit)
            Me.columnfdetails = New Global.System.Data.DataColumn("fdetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdetails)
            ' The final True makes ID the primary key, which Rows.Find in FindByID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' A seed and step of -1 hand out local IDs -1, -2, -3 and so on. Rows added in memory
            ' therefore keep keys apart from the positive keys usually loaded from a database.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may never be DBNull, and Unique repeats the constraint above, so every attached
            ' row has a distinct non-null key.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' String columns reject values longer than these limits when a value is assigned; 0 is
            ' not used as a limit here.
            Me.columnfname.MaxLength = 100
            Me.columnaddress.MaxLength = 255
            Me.columncity.MaxLength = 50
            Me.columnpin.MaxLength = 10
            Me.columnstate.MaxLength = 50
            Me.columncountry.MaxLength = 50
            Me.columnphone1.MaxLength = 15
            Me.columnphone2.MaxLength = 15
            Me.columnfdetails.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdfamilyRow() As dfamilyRow
            ' Returns a detached row. It must be filled and then passed to AdddfamilyRow before it
            ' is counted, found or raised in events.
            Return CType(Me.NewRow,dfamilyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every NewRow call and every row loaded into the table comes through here, which is
            ' what makes the typed casts elsewhere valid.
            Return New dfamilyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it needs arrays of rows, so those arrays hold
            ' dfamilyRow rather than DataRow.
            Return GetType(dfamilyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The check skips building a dfamilyRowChangeEvent when nothing is subscribed; the row
            ' and action are passed through unchanged.
            If (Not (Me.dfamilyRowChangedEvent) Is Nothing) Then
                RaiseEvent dfamilyRowChanged(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed. An exception thrown by a subscriber
            ' propagates back to the caller that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.dfamilyRowChangingEvent) Is Nothing) Then
                RaiseEvent dfamilyRowChanging(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so reading its current values in a
            ' handler throws; only the original version stays readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.dfamilyRowDeletedEvent) Is Nothing) Then
                RaiseEvent dfamilyRowDeleted(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.dfamilyRowDeletingEvent) Is Nothing) Then
                RaiseEvent dfamilyRowDeleting(Me, New dfamilyRowChangeEvent(CType(e.Row,dfamilyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedfamilyRow(ByVal row As dfamilyRow)
            ' Rows.Remove deletes the row and accepts that change immediately, so it leaves no
            ' Deleted row behind for a later database update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is open wildcards and whose fixed attributes
            ' identify the DataSet namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and its schema.
            Dim ds As dentalrecords2012DataSet = New dentalrecords2012DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This wildcard, in the XML Schema namespace, admits any number of schema elements
            ' from zero upward, each validated only if a definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram wildcard keeps MinOccurs 1 and the default MaxOccurs of 1, so exactly
            ' one diffgram element is expected.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue makes the namespace attribute accept only the DataSet's own namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dfamilyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Yields the whole DataSet schema, which is either added to xs below or found already
            ' present.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This check plus the comparison loop keep the same schema from being added to the set
            ' twice when several tables ask for it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once, and each candidate in the set is serialized
                    ' into s2 to be compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one buffer be reused for every candidate schema
                        ' without leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per test and stops at the end of s1
                            ' or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. Returning here leaves xs
                            ' unchanged because an equivalent schema is already registered.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with the target namespace exists or none of them matched; the
            ' DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dmasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of dmasterRow)
        
        ''' <summary>
        ''' Column fields for dmaster, filled by InitClass or by InitVars, and Nothing until then.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnmname As Global.System.Data.DataColumn
        
        Private columnmtype As Global.System.Data.DataColumn
        
        Private columnmdesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Names the table, then creates the columns between BeginInit and EndInit.
            MyBase.New
            Me.TableName = "dmaster"
            ' BeginInit and EndInit hold back initialization work until all of the columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet, so the source table must belong to a DataSet or this line
            ' throws.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value, so values that were inherited stay inherited.
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data, and
            ' InitVars then binds the fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns whatever the last InitClass or InitVars call stored, and Nothing before
                ' either has run.
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mdescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmdesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Like the dfamily Count, this counts rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dmasterRow
            Get
                ' An index outside 0 to Count - 1 makes Rows throw.
                Return CType(Me.Rows(index),dmasterRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Carries a dmasterRow and the row action to subscribers before a change to a dmaster row
        ''' is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dmasterRowChanging As dmasterRowChangeEventHandler
        
    End Class
    
End Class
