Partial Public Class DentalRecordsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class depatDataTable
        Inherits Global.System.Data.TypedTableBase(Of depatRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFAMILYNO = New Global.System.Data.DataColumn("FAMILYNO", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMILYNO)
            Me.columnSRNO = New Global.System.Data.DataColumn("SRNO", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRNO)
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DATEColumn")
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDATE")
            Me.columnDATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
            MyBase.Columns.Add(Me.columnDATE)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnAGE = New Global.System.Data.DataColumn("AGE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGE)
            Me.columnSEX = New Global.System.Data.DataColumn("SEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEX)
            Me.columnOCCUPATION = New Global.System.Data.DataColumn("OCCUPATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCCUPATION)
            Me.columnCOMPLAINT = New Global.System.Data.DataColumn("COMPLAINT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLAINT)
            Me.columnHEALTH = New Global.System.Data.DataColumn("HEALTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH)
            Me.columnSTAT = New Global.System.Data.DataColumn("STAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAT)
            Me.columnDUE = New Global.System.Data.DataColumn("DUE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUE)
            Me.columnPAID = New Global.System.Data.DataColumn("PAID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAID)
            Me.columnASA = New Global.System.Data.DataColumn("ASA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASA)
            Me.columnRECALL = New Global.System.Data.DataColumn("RECALL", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECALL)
            Me.columnRXPLAN = New Global.System.Data.DataColumn("RXPLAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRXPLAN)
            Me.columnMEMO = New Global.System.Data.DataColumn("MEMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO)
            Me.columnLVISIT = New Global.System.Data.DataColumn("LVISIT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLVISIT)
            Me.columnREFERRED_BY = New Global.System.Data.DataColumn("REFERRED BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERRED_BY)
            Me.columnF = New Global.System.Data.DataColumn("F", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF)
            Me._columnS = New Global.System.Data.DataColumn("S", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._columnS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnS")
            Me._columnS.ExtendedProperties.Add("Generator_UserColumnName", "S")
            MyBase.Columns.Add(Me._columnS)
            Me.columnO = New Global.System.Data.DataColumn("O", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO)
            Me.columnI = New Global.System.Data.DataColumn("I", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnT18 = New Global.System.Data.DataColumn("T18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT18)
            Me.columnT17 = New Global.System.Data.DataColumn("T17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT17)
            Me.columnT16 = New Global.System.Data.DataColumn("T16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT16)
            Me.columnT15 = New Global.System.Data.DataColumn("T15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT15)
            Me.columnT14 = New Global.System.Data.DataColumn("T14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT14)
            Me.columnT13 = New Global.System.Data.DataColumn("T13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT13)
            Me.columnT12 = New Global.System.Data.DataColumn("T12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT12)
            Me.columnT11 = New Global.System.Data.DataColumn("T11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT11)
            Me.columnT21 = New Global.System.Data.DataColumn("T21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT21)
            Me.columnT22 = New Global.System.Data.DataColumn("T22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT22)
            Me.columnT23 = New Global.System.Data.DataColumn("T23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT23)
            Me.columnT24 = New Global.System.Data.DataColumn("T24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT24)
            Me.columnT25 = New Global.System.Data.DataColumn("T25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT25)
            Me.columnT26 = New Global.System.Data.DataColumn("T26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT26)
            Me.columnT27 = New Global.System.Data.DataColumn("T27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT27)
            Me.columnT28 = New Global.System.Data.DataColumn("T28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT28)
            Me.columnT38 = New Global.System.Data.DataColumn("T38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT38)
            Me.columnT37 = New Global.System.Data.DataColumn("T37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT37)
            Me.columnT36 = New Global.System.Data.DataColumn("T36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT36)
            Me.columnT35 = New Global.System.Data.DataColumn("T35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT35)
            Me.columnT34 = New Global.System.Data.DataColumn("T34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT34)
            Me.columnT33 = New Global.System.Data.DataColumn("T33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT33)
            Me.columnT32 = New Global.System.Data.DataColumn("T32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT32)
            Me.columnT31 = New Global.System.Data.DataColumn("T31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT31)
            Me.columnT41 = New Global.System.Data.DataColumn("T41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT41)
            Me.columnT42 = New Global.System.Data.DataColumn("T42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT42)
            Me.columnT43 = New Global.System.Data.DataColumn("T43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT43)
            Me.columnT44 = New Global.System.Data.DataColumn("T44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT44)
            Me.columnT45 = New Global.System.Data.DataColumn("T45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT45)
            Me.columnT46 = New Global.System.Data.DataColumn("T46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT46)
            Me.columnT47 = New Global.System.Data.DataColumn("T47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT47)
            Me.columnT48 = New Global.System.Data.DataColumn("T48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT48)
            Me.columnBIRTHDATE = New Global.System.Data.DataColumn("BIRTHDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRTHDATE)
            Me.columnT61 = New Global.System.Data.DataColumn("T61", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT61)
            Me.columnT62 = New Global.System.Data.DataColumn("T62", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT62)
            Me.columnT63 = New Global.System.Data.DataColumn("T63", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT63)
            Me.columnT64 = New Global.System.Data.DataColumn("T64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT64)
            Me.columnT65 = New Global.System.Data.DataColumn("T65", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT65)
            Me.columnT71 = New Global.System.Data.DataColumn("T71", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT71)
            Me.columnT72 = New Global.System.Data.DataColumn("T72", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT72)
            Me.columnT73 = New Global.System.Data.DataColumn("T73", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT73)
            Me.columnT74 = New Global.System.Data.DataColumn("T74", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT74)
            Me.columnT75 = New Global.System.Data.DataColumn("T75", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT75)
            Me.columnT51 = New Global.System.Data.DataColumn("T51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT51)
            Me.columnT52 = New Global.System.Data.DataColumn("T52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT52)
            Me.columnT53 = New Global.System.Data.DataColumn("T53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT53)
            Me.columnT54 = New Global.System.Data.DataColumn("T54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT54)
            Me.columnT55 = New Global.System.Data.DataColumn("T55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT55)
            Me.columnT81 = New Global.System.Data.DataColumn("T81", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT81)
            Me.columnT82 = New Global.System.Data.DataColumn("T82", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT82)
            Me.columnT83 = New Global.System.Data.DataColumn("T83", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT83)
            Me.columnT84 = New Global.System.Data.DataColumn("T84", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT84)
            Me.columnT85 = New Global.System.Data.DataColumn("T85", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT85)
            Me.columnC11 = New Global.System.Data.DataColumn("C11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11)
            Me.columnC12 = New Global.System.Data.DataColumn("C12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC12)
            Me.columnC13 = New Global.System.Data.DataColumn("C13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13)
            Me.columnC14 = New Global.System.Data.DataColumn("C14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC14)
            Me.columnC15 = New Global.System.Data.DataColumn("C15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC15)
            Me.columnC16 = New Global.System.Data.DataColumn("C16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC16)
            Me.columnC17 = New Global.System.Data.DataColumn("C17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC17)
            Me.columnC18 = New Global.System.Data.DataColumn("C18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC18)
            Me.columnC21 = New Global.System.Data.DataColumn("C21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC21)
            Me.columnC22 = New Global.System.Data.DataColumn("C22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC22)
            Me.columnC23 = New Global.System.Data.DataColumn("C23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC23)
            Me.columnC24 = New Global.System.Data.DataColumn("C24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC24)
            Me.columnC25 = New Global.System.Data.DataColumn("C25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC25)
            Me.columnC26 = New Global.System.Data.DataColumn("C26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC26)
            Me.columnC27 = New Global.System.Data.DataColumn("C27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC27)
            Me.columnC28 = New Global.System.Data.DataColumn("C28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC28)
            Me.columnC31 = New Global.System.Data.DataColumn("C31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC31)
            Me.columnC32 = New Global.System.Data.DataColumn("C32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC32)
            Me.columnC33 = New Global.System.Data.DataColumn("C33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC33)
            Me.columnC34 = New Global.System.Data.DataColumn("C34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC34)
            Me.columnC35 = New Global.System.Data.DataColumn("C35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC35)
            Me.columnC36 = New Global.System.Data.DataColumn("C36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC36)
            Me.columnC37 = New Global.System.Data.DataColumn("C37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC37)
            Me.columnC38 = New Global.System.Data.DataColumn("C38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC38)
            Me.columnC41 = New Global.System.Data.DataColumn("C41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC41)
            Me.columnC42 = New Global.System.Data.DataColumn("C42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC42)
            Me.columnC43 = New Global.System.Data.DataColumn("C43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC43)
            Me.columnC44 = New Global.System.Data.DataColumn("C44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC44)
            Me.columnC45 = New Global.System.Data.DataColumn("C45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC45)
            Me.columnC46 = New Global.System.Data.DataColumn("C46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC46)
            Me.columnC47 = New Global.System.Data.DataColumn("C47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC47)
            Me.columnC48 = New Global.System.Data.DataColumn("C48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC48)
            Me.columnPATIENT_CATEGORY = New Global.System.Data.DataColumn("PATIENT CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATIENT_CATEGORY)
            Me.columnMOBILE = New Global.System.Data.DataColumn("MOBILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBILE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnNAME.MaxLength = 50
            Me.columnSEX.MaxLength = 1
            Me.columnOCCUPATION.MaxLength = 50
            Me.columnCOMPLAINT.MaxLength = 50
            Me.columnHEALTH.MaxLength = 200
            Me.columnSTAT.MaxLength = 1
            Me.columnASA.MaxLength = 1
            Me.columnRXPLAN.MaxLength = 536870910
            Me.columnMEMO.MaxLength = 536870910
            Me.columnREFERRED_BY.MaxLength = 50
            Me.columnT18.MaxLength = 3
            Me.columnT17.MaxLength = 3
            Me.columnT16.MaxLength = 3
            Me.columnT15.MaxLength = 3
            Me.columnT14.MaxLength = 3
            Me.columnT13.MaxLength = 3
            Me.columnT12.MaxLength = 3
            Me.columnT11.MaxLength = 3
            Me.columnT21.MaxLength = 3
            Me.columnT22.MaxLength = 3
            Me.columnT23.MaxLength = 3
            Me.columnT24.MaxLength = 3
            Me.columnT25.MaxLength = 3
            Me.columnT26.MaxLength = 3
            Me.columnT27.MaxLength = 3
            Me.columnT28.MaxLength = 3
            Me.columnT38.MaxLength = 3
            Me.columnT37.MaxLength = 3
            Me.columnT36.MaxLength = 3
            Me.columnT35.MaxLength = 3
            Me.columnT34.MaxLength = 3
            Me.columnT33.MaxLength = 3
            Me.columnT32.MaxLength = 3
            Me.columnT31.MaxLength = 3
            Me.columnT41.MaxLength = 3
            Me.columnT42.MaxLength = 3
            Me.columnT43.MaxLength = 3
            Me.columnT44.MaxLength = 3
            Me.columnT45.MaxLength = 3
            Me.columnT46.MaxLength = 3
            Me.columnT47.MaxLength = 3
            Me.columnT48.MaxLength = 3
            Me.columnT61.MaxLength = 50
            Me.columnT62.MaxLength = 3
            Me.columnT63.MaxLength = 3
            Me.columnT64.MaxLength = 3
            Me.columnT65.MaxLength = 3
            Me.columnT71.MaxLength = 3
            Me.columnT72.MaxLength = 3
            Me.columnT73.MaxLength = 3
            Me.columnT74.MaxLength = 3
            Me.columnT75.MaxLength = 3
            Me.columnT51.MaxLength = 50
            Me.columnT52.MaxLength = 3
            Me.columnT53.MaxLength = 3
            Me.columnT54.MaxLength = 3
            Me.columnT55.MaxLength = 3
            Me.columnT81.MaxLength = 3
            Me.columnT82.MaxLength = 3
            Me.columnT83.MaxLength = 3
            Me.columnT84.MaxLength = 3
            Me.columnT85.MaxLength = 3
            Me.columnC11.MaxLength = 3
            Me.columnC12.MaxLength = 3
            Me.columnC13.MaxLength = 3
            Me.columnC14.MaxLength = 3
            Me.columnC15.MaxLength = 3
            Me.columnC16.MaxLength = 3
            Me.columnC17.MaxLength = 3
            Me.columnC18.MaxLength = 3
            Me.columnC21.MaxLength = 3
            Me.columnC22.MaxLength = 3
            Me.columnC23.MaxLength = 3
            Me.columnC24.MaxLength = 3
            Me.columnC25.MaxLength = 50
            Me.columnC26.MaxLength = 3
            Me.columnC27.MaxLength = 3
            Me.columnC28.MaxLength = 3
            Me.columnC31.MaxLength = 3
            Me.columnC32.MaxLength = 3
            Me.columnC33.MaxLength = 3
            Me.columnC34.MaxLength = 3
            Me.columnC35.MaxLength = 3
            Me.columnC36.MaxLength = 3
            Me.columnC37.MaxLength = 3
            Me.columnC38.MaxLength = 3
            Me.columnC41.MaxLength = 3
            Me.columnC42.MaxLength = 3
            Me.columnC43.MaxLength = 3
            Me.columnC44.MaxLength = 3
            Me.columnC45.MaxLength = 3
            Me.columnC46.MaxLength = 3
            Me.columnC47.MaxLength = 3
            Me.columnC48.MaxLength = 3
            Me.columnPATIENT_CATEGORY.MaxLength = 50
            Me.columnMOBILE.MaxLength = 50
            Me.columnEMAIL.MaxLength = 50
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewdepatRow() As depatRow
            Return CType(Me.NewRow,depatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New depatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(depatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent depatRowChanged(Me, New depatRowChangeEvent(CType(e.Row,depatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent depatRowChanging(Me, New depatRowChangeEvent(CType(e.Row,depatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent depatRowDeleted(Me, New depatRowChangeEvent(CType(e.Row,depatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent depatRowDeleting(Me, New depatRowChangeEvent(CType(e.Row,depatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovedepatRow(ByVal row As depatRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DentalRecordsDataSet = New DentalRecordsDataSet()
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
            attribute2.FixedValue = "depatDataTable"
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
