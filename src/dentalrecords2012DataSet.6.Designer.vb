Option Strict Off
Option Explicit On

Partial Public Class dentalrecords2012DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SMSdataDataTable
        Inherits Global.System.Data.TypedTableBase(Of SMSdataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rtopmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrtopmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rleftmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrleftmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reptopmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreptopmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repleftmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepleftmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rxtopmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrxtopmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rxleftmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrxleftmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lntopmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlntopmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lnleftmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlnleftmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property semailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property susernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsusername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smtpserverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtpserver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tptopmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntptopmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tpleftmarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpleftmargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SMSdataRow
            Get
                Return CType(Me.Rows(index),SMSdataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SMSdataRowChanging As SMSdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SMSdataRowChanged As SMSdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SMSdataRowDeleting As SMSdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SMSdataRowDeleted As SMSdataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSMSdataRow(ByVal row As SMSdataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSMSdataRow( _
                    ByVal Username As String,  _
                    ByVal Password As String,  _
                    ByVal ginfo As String,  _
                    ByVal vdate As Date,  _
                    ByVal balance As Integer,  _
                    ByVal baldate As Date,  _
                    ByVal clinicname As String,  _
                    ByVal caddress As String,  _
                    ByVal ccity As String,  _
                    ByVal cpin As String,  _
                    ByVal iseries As String,  _
                    ByVal inumber As Integer,  _
                    ByVal rnumber As Integer,  _
                    ByVal itopmargin As Integer,  _
                    ByVal ileftmargin As Integer,  _
                    ByVal rtopmargin As Integer,  _
                    ByVal rleftmargin As Integer,  _
                    ByVal reptopmargin As Integer,  _
                    ByVal repleftmargin As Integer,  _
                    ByVal rxtopmargin As Integer,  _
                    ByVal rxleftmargin As Integer,  _
                    ByVal lntopmargin As Integer,  _
                    ByVal lnleftmargin As Integer,  _
                    ByVal semail As String,  _
                    ByVal susername As String,  _
                    ByVal spassword As String,  _
                    ByVal smtpserver As String,  _
                    ByVal tptopmargin As Integer,  _
                    ByVal tpleftmargin As Integer) As SMSdataRow
            Dim rowSMSdataRow As SMSdataRow = CType(Me.NewRow,SMSdataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Username, Password, ginfo, vdate, balance, baldate, clinicname, caddress, ccity, cpin, iseries, inumber, rnumber, itopmargin, ileftmargin, rtopmargin, rleftmargin, reptopmargin, repleftmargin, rxtopmargin, rxleftmargin, lntopmargin, lnleftmargin, semail, susername, spassword, smtpserver, tptopmargin, tpleftmargin}
            rowSMSdataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSMSdataRow)
            Return rowSMSdataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As SMSdataRow
            Return CType(Me.Rows.Find(New Object() {ID}),SMSdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SMSdataDataTable = CType(MyBase.Clone,SMSdataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SMSdataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnginfo = MyBase.Columns("ginfo")
            Me.columnvdate = MyBase.Columns("vdate")
            Me.columnbalance = MyBase.Columns("balance")
            Me.columnbaldate = MyBase.Columns("baldate")
            Me.columnclinicname = MyBase.Columns("clinicname")
            Me.columncaddress = MyBase.Columns("caddress")
            Me.columnccity = MyBase.Columns("ccity")
            Me.columncpin = MyBase.Columns("cpin")
            Me.columniseries = MyBase.Columns("iseries")
            Me.columninumber = MyBase.Columns("inumber")
            Me.columnrnumber = MyBase.Columns("rnumber")
            Me.columnitopmargin = MyBase.Columns("itopmargin")
            Me.columnileftmargin = MyBase.Columns("ileftmargin")
            Me.columnrtopmargin = MyBase.Columns("rtopmargin")
            Me.columnrleftmargin = MyBase.Columns("rleftmargin")
            Me.columnreptopmargin = MyBase.Columns("reptopmargin")
            Me.columnrepleftmargin = MyBase.Columns("repleftmargin")
            Me.columnrxtopmargin = MyBase.Columns("rxtopmargin")
            Me.columnrxleftmargin = MyBase.Columns("rxleftmargin")
            Me.columnlntopmargin = MyBase.Columns("lntopmargin")
            Me.columnlnleftmargin = MyBase.Columns("lnleftmargin")
            Me.columnsemail = MyBase.Columns("semail")
            Me.columnsusername = MyBase.Columns("susername")
            Me.columnspassword = MyBase.Columns("spassword")
            Me.columnsmtpserver = MyBase.Columns("smtpserver")
            Me.columntptopmargin = MyBase.Columns("tptopmargin")
            Me.columntpleftmargin = MyBase.Columns("tpleftmargin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnginfo = New Global.System.Data.DataColumn("ginfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnginfo)
            Me.columnvdate = New Global.System.Data.DataColumn("vdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdate)
            Me.columnbalance = New Global.System.Data.DataColumn("balance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance)
            Me.columnbaldate = New Global.System.Data.DataColumn("baldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaldate)
            Me.columnclinicname = New Global.System.Data.DataColumn("clinicname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclinicname)
            Me.columncaddress = New Global.System.Data.DataColumn("caddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaddress)
            Me.columnccity = New Global.System.Data.DataColumn("ccity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccity)
            Me.columncpin = New Global.System.Data.DataColumn("cpin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpin)
            Me.columniseries = New Global.System.Data.DataColumn("iseries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniseries)
            Me.columninumber = New Global.System.Data.DataColumn("inumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninumber)
            Me.columnrnumber = New Global.System.Data.DataColumn("rnumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrnumber)
            Me.columnitopmargin = New Global.System.Data.DataColumn("itopmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitopmargin)
            Me.columnileftmargin = New Global.System.Data.DataColumn("ileftmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnileftmargin)
            Me.columnrtopmargin = New Global.System.Data.DataColumn("rtopmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtopmargin)
            Me.columnrleftmargin = New Global.System.Data.DataColumn("rleftmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrleftmargin)
            Me.columnreptopmargin = New Global.System.Data.DataColumn("reptopmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreptopmargin)
            Me.columnrepleftmargin = New Global.System.Data.DataColumn("repleftmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepleftmargin)
            Me.columnrxtopmargin = New Global.System.Data.DataColumn("rxtopmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrxtopmargin)
            Me.columnrxleftmargin = New Global.System.Data.DataColumn("rxleftmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrxleftmargin)
            Me.columnlntopmargin = New Global.System.Data.DataColumn("lntopmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlntopmargin)
            Me.columnlnleftmargin = New Global.System.Data.DataColumn("lnleftmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlnleftmargin)
            Me.columnsemail = New Global.System.Data.DataColumn("semail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsemail)
            Me.columnsusername = New Global.System.Data.DataColumn("susername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsusername)
            Me.columnspassword = New Global.System.Data.DataColumn("spassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspassword)
            Me.columnsmtpserver = New Global.System.Data.DataColumn("smtpserver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtpserver)
            Me.columntptopmargin = New Global.System.Data.DataColumn("tptopmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntptopmargin)
            Me.columntpleftmargin = New Global.System.Data.DataColumn("tpleftmargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpleftmargin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUsername.MaxLength = 10
            Me.columnPassword.MaxLength = 10
            Me.columnginfo.MaxLength = 255
            Me.columnclinicname.MaxLength = 30
            Me.columncaddress.MaxLength = 255
            Me.columnccity.MaxLength = 50
            Me.columncpin.MaxLength = 10
            Me.columniseries.MaxLength = 5
            Me.columnsemail.MaxLength = 100
            Me.columnsusername.MaxLength = 20
            Me.columnspassword.MaxLength = 10
            Me.columnsmtpserver.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSMSdataRow() As SMSdataRow
            Return CType(Me.NewRow,SMSdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMSdataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMSdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SMSdataRowChangedEvent) Is Nothing) Then
                RaiseEvent SMSdataRowChanged(Me, New SMSdataRowChangeEvent(CType(e.Row,SMSdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SMSdataRowChangingEvent) Is Nothing) Then
                RaiseEvent SMSdataRowChanging(Me, New SMSdataRowChangeEvent(CType(e.Row,SMSdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SMSdataRowDeletedEvent) Is Nothing) Then
                RaiseEvent SMSdataRowDeleted(Me, New SMSdataRowChangeEvent(CType(e.Row,SMSdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SMSdataRowDeletingEvent) Is Nothing) Then
                RaiseEvent SMSdataRowDeleting(Me, New SMSdataRowChangeEvent(CType(e.Row,SMSdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSMSdataRow(ByVal row As SMSdataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dentalrecords2012DataSet = New dentalrecords2012DataSet()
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
            attribute2.FixedValue = "SMSdataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
