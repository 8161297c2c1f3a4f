Partial Public Class rptSchDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIndividualDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClassName = New Global.System.Data.DataColumn("ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassName)
            Me.columnIdentityNo = New Global.System.Data.DataColumn("IdentityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityNo)
            Me.columnStudentNo = New Global.System.Data.DataColumn("StudentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentNo)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnMarks = New Global.System.Data.DataColumn("Marks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarks)
            Me.columnTest = New Global.System.Data.DataColumn("Test", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest)
            Me.column01 = New Global.System.Data.DataColumn("01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column01.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column01")
            Me.column01.ExtendedProperties.Add("Generator_UserColumnName", "01")
            MyBase.Columns.Add(Me.column01)
            Me.column02 = New Global.System.Data.DataColumn("02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column02.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column02")
            Me.column02.ExtendedProperties.Add("Generator_UserColumnName", "02")
            MyBase.Columns.Add(Me.column02)
            Me.column03 = New Global.System.Data.DataColumn("03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column03.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column03")
            Me.column03.ExtendedProperties.Add("Generator_UserColumnName", "03")
            MyBase.Columns.Add(Me.column03)
            Me.column04 = New Global.System.Data.DataColumn("04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column04.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column04")
            Me.column04.ExtendedProperties.Add("Generator_UserColumnName", "04")
            MyBase.Columns.Add(Me.column04)
            Me.column05 = New Global.System.Data.DataColumn("05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column05.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column05")
            Me.column05.ExtendedProperties.Add("Generator_UserColumnName", "05")
            MyBase.Columns.Add(Me.column05)
            Me.column06 = New Global.System.Data.DataColumn("06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column06.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column06")
            Me.column06.ExtendedProperties.Add("Generator_UserColumnName", "06")
            MyBase.Columns.Add(Me.column06)
            Me.column07 = New Global.System.Data.DataColumn("07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column07.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column07")
            Me.column07.ExtendedProperties.Add("Generator_UserColumnName", "07")
            MyBase.Columns.Add(Me.column07)
            Me.column08 = New Global.System.Data.DataColumn("08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column08.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column08")
            Me.column08.ExtendedProperties.Add("Generator_UserColumnName", "08")
            MyBase.Columns.Add(Me.column08)
            Me.column09 = New Global.System.Data.DataColumn("09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column09.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column09")
            Me.column09.ExtendedProperties.Add("Generator_UserColumnName", "09")
            MyBase.Columns.Add(Me.column09)
            Me.column10 = New Global.System.Data.DataColumn("10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10")
            Me.column10.ExtendedProperties.Add("Generator_UserColumnName", "10")
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn("11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11")
            Me.column11.ExtendedProperties.Add("Generator_UserColumnName", "11")
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn("12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12")
            Me.column12.ExtendedProperties.Add("Generator_UserColumnName", "12")
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn("13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column13")
            Me.column13.ExtendedProperties.Add("Generator_UserColumnName", "13")
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn("14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14")
            Me.column14.ExtendedProperties.Add("Generator_UserColumnName", "14")
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn("15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column15")
            Me.column15.ExtendedProperties.Add("Generator_UserColumnName", "15")
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn("16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column16")
            Me.column16.ExtendedProperties.Add("Generator_UserColumnName", "16")
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn("17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column17")
            Me.column17.ExtendedProperties.Add("Generator_UserColumnName", "17")
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn("18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18")
            Me.column18.ExtendedProperties.Add("Generator_UserColumnName", "18")
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn("19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19")
            Me.column19.ExtendedProperties.Add("Generator_UserColumnName", "19")
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn("20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column20.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column20")
            Me.column20.ExtendedProperties.Add("Generator_UserColumnName", "20")
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn("21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21")
            Me.column21.ExtendedProperties.Add("Generator_UserColumnName", "21")
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn("22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column22.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column22")
            Me.column22.ExtendedProperties.Add("Generator_UserColumnName", "22")
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn("23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column23.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column23")
            Me.column23.ExtendedProperties.Add("Generator_UserColumnName", "23")
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn("24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24")
            Me.column24.ExtendedProperties.Add("Generator_UserColumnName", "24")
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn("25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column25.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column25")
            Me.column25.ExtendedProperties.Add("Generator_UserColumnName", "25")
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn("26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column26.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column26")
            Me.column26.ExtendedProperties.Add("Generator_UserColumnName", "26")
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn("27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column27.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column27")
            Me.column27.ExtendedProperties.Add("Generator_UserColumnName", "27")
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn("28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column28.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28")
            Me.column28.ExtendedProperties.Add("Generator_UserColumnName", "28")
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn("29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column29.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column29")
            Me.column29.ExtendedProperties.Add("Generator_UserColumnName", "29")
            MyBase.Columns.Add(Me.column29)
            Me.column30 = New Global.System.Data.DataColumn("30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30")
            Me.column30.ExtendedProperties.Add("Generator_UserColumnName", "30")
            MyBase.Columns.Add(Me.column30)
            Me.column31 = New Global.System.Data.DataColumn("31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column31.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column31")
            Me.column31.ExtendedProperties.Add("Generator_UserColumnName", "31")
            MyBase.Columns.Add(Me.column31)
            Me.column32 = New Global.System.Data.DataColumn("32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column32.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column32")
            Me.column32.ExtendedProperties.Add("Generator_UserColumnName", "32")
            MyBase.Columns.Add(Me.column32)
            Me.column33 = New Global.System.Data.DataColumn("33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column33.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column33")
            Me.column33.ExtendedProperties.Add("Generator_UserColumnName", "33")
            MyBase.Columns.Add(Me.column33)
            Me.column34 = New Global.System.Data.DataColumn("34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column34.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column34")
            Me.column34.ExtendedProperties.Add("Generator_UserColumnName", "34")
            MyBase.Columns.Add(Me.column34)
            Me.column35 = New Global.System.Data.DataColumn("35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column35.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column35")
            Me.column35.ExtendedProperties.Add("Generator_UserColumnName", "35")
            MyBase.Columns.Add(Me.column35)
            Me.column36 = New Global.System.Data.DataColumn("36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column36.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column36")
            Me.column36.ExtendedProperties.Add("Generator_UserColumnName", "36")
            MyBase.Columns.Add(Me.column36)
            Me.column37 = New Global.System.Data.DataColumn("37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column37.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column37")
            Me.column37.ExtendedProperties.Add("Generator_UserColumnName", "37")
            MyBase.Columns.Add(Me.column37)
            Me.column38 = New Global.System.Data.DataColumn("38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column38.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column38")
            Me.column38.ExtendedProperties.Add("Generator_UserColumnName", "38")
            MyBase.Columns.Add(Me.column38)
            Me.column39 = New Global.System.Data.DataColumn("39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column39.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column39")
            Me.column39.ExtendedProperties.Add("Generator_UserColumnName", "39")
            MyBase.Columns.Add(Me.column39)
            Me.column40 = New Global.System.Data.DataColumn("40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column40.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column40")
            Me.column40.ExtendedProperties.Add("Generator_UserColumnName", "40")
            MyBase.Columns.Add(Me.column40)
            Me.column41 = New Global.System.Data.DataColumn("41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column41.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column41")
            Me.column41.ExtendedProperties.Add("Generator_UserColumnName", "41")
            MyBase.Columns.Add(Me.column41)
            Me.column42 = New Global.System.Data.DataColumn("42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column42.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column42")
            Me.column42.ExtendedProperties.Add("Generator_UserColumnName", "42")
            MyBase.Columns.Add(Me.column42)
            Me.column43 = New Global.System.Data.DataColumn("43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column43.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column43")
            Me.column43.ExtendedProperties.Add("Generator_UserColumnName", "43")
            MyBase.Columns.Add(Me.column43)
            Me.column44 = New Global.System.Data.DataColumn("44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column44.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column44")
            Me.column44.ExtendedProperties.Add("Generator_UserColumnName", "44")
            MyBase.Columns.Add(Me.column44)
            Me.column45 = New Global.System.Data.DataColumn("45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column45.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column45")
            Me.column45.ExtendedProperties.Add("Generator_UserColumnName", "45")
            MyBase.Columns.Add(Me.column45)
            Me.column46 = New Global.System.Data.DataColumn("46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column46.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column46")
            Me.column46.ExtendedProperties.Add("Generator_UserColumnName", "46")
            MyBase.Columns.Add(Me.column46)
            Me.column47 = New Global.System.Data.DataColumn("47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column47.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column47")
            Me.column47.ExtendedProperties.Add("Generator_UserColumnName", "47")
            MyBase.Columns.Add(Me.column47)
            Me.column48 = New Global.System.Data.DataColumn("48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column48.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column48")
            Me.column48.ExtendedProperties.Add("Generator_UserColumnName", "48")
            MyBase.Columns.Add(Me.column48)
            Me.column49 = New Global.System.Data.DataColumn("49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column49.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column49")
            Me.column49.ExtendedProperties.Add("Generator_UserColumnName", "49")
            MyBase.Columns.Add(Me.column49)
            Me.column50 = New Global.System.Data.DataColumn("50", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column50.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50")
            Me.column50.ExtendedProperties.Add("Generator_UserColumnName", "50")
            MyBase.Columns.Add(Me.column50)
            Me.column51 = New Global.System.Data.DataColumn("51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column51.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column51")
            Me.column51.ExtendedProperties.Add("Generator_UserColumnName", "51")
            MyBase.Columns.Add(Me.column51)
            Me.column52 = New Global.System.Data.DataColumn("52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column52.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column52")
            Me.column52.ExtendedProperties.Add("Generator_UserColumnName", "52")
            MyBase.Columns.Add(Me.column52)
            Me.column53 = New Global.System.Data.DataColumn("53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column53.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column53")
            Me.column53.ExtendedProperties.Add("Generator_UserColumnName", "53")
            MyBase.Columns.Add(Me.column53)
            Me.column54 = New Global.System.Data.DataColumn("54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column54.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column54")
            Me.column54.ExtendedProperties.Add("Generator_UserColumnName", "54")
            MyBase.Columns.Add(Me.column54)
            Me.column55 = New Global.System.Data.DataColumn("55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column55.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column55")
            Me.column55.ExtendedProperties.Add("Generator_UserColumnName", "55")
            MyBase.Columns.Add(Me.column55)
            Me.column56 = New Global.System.Data.DataColumn("56", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column56.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column56")
            Me.column56.ExtendedProperties.Add("Generator_UserColumnName", "56")
            MyBase.Columns.Add(Me.column56)
            Me.column57 = New Global.System.Data.DataColumn("57", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column57.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column57")
            Me.column57.ExtendedProperties.Add("Generator_UserColumnName", "57")
            MyBase.Columns.Add(Me.column57)
            Me.column58 = New Global.System.Data.DataColumn("58", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column58.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column58")
            Me.column58.ExtendedProperties.Add("Generator_UserColumnName", "58")
            MyBase.Columns.Add(Me.column58)
            Me.column59 = New Global.System.Data.DataColumn("59", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column59.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column59")
            Me.column59.ExtendedProperties.Add("Generator_UserColumnName", "59")
            MyBase.Columns.Add(Me.column59)
            Me.column60 = New Global.System.Data.DataColumn("60", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column60.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column60")
            Me.column60.ExtendedProperties.Add("Generator_UserColumnName", "60")
            MyBase.Columns.Add(Me.column60)
            Me.column61 = New Global.System.Data.DataColumn("61", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column61.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column61")
            Me.column61.ExtendedProperties.Add("Generator_UserColumnName", "61")
            MyBase.Columns.Add(Me.column61)
            Me.column62 = New Global.System.Data.DataColumn("62", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column62.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column62")
            Me.column62.ExtendedProperties.Add("Generator_UserColumnName", "62")
            MyBase.Columns.Add(Me.column62)
            Me.column63 = New Global.System.Data.DataColumn("63", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column63.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column63")
            Me.column63.ExtendedProperties.Add("Generator_UserColumnName", "63")
            MyBase.Columns.Add(Me.column63)
            Me.column64 = New Global.System.Data.DataColumn("64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column64.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column64")
            Me.column64.ExtendedProperties.Add("Generator_UserColumnName", "64")
            MyBase.Columns.Add(Me.column64)
            Me.column65 = New Global.System.Data.DataColumn("65", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column65.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column65")
            Me.column65.ExtendedProperties.Add("Generator_UserColumnName", "65")
            MyBase.Columns.Add(Me.column65)
            Me.column66 = New Global.System.Data.DataColumn("66", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column66.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column66")
            Me.column66.ExtendedProperties.Add("Generator_UserColumnName", "66")
            MyBase.Columns.Add(Me.column66)
            Me.column67 = New Global.System.Data.DataColumn("67", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column67.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column67")
            Me.column67.ExtendedProperties.Add("Generator_UserColumnName", "67")
            MyBase.Columns.Add(Me.column67)
            Me.column68 = New Global.System.Data.DataColumn("68", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column68.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column68")
            Me.column68.ExtendedProperties.Add("Generator_UserColumnName", "68")
            MyBase.Columns.Add(Me.column68)
            Me.column69 = New Global.System.Data.DataColumn("69", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column69.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column69")
            Me.column69.ExtendedProperties.Add("Generator_UserColumnName", "69")
            MyBase.Columns.Add(Me.column69)
            Me.column70 = New Global.System.Data.DataColumn("70", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column70.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column70")
            Me.column70.ExtendedProperties.Add("Generator_UserColumnName", "70")
            MyBase.Columns.Add(Me.column70)
            Me.column71 = New Global.System.Data.DataColumn("71", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column71.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column71")
            Me.column71.ExtendedProperties.Add("Generator_UserColumnName", "71")
            MyBase.Columns.Add(Me.column71)
            Me.column72 = New Global.System.Data.DataColumn("72", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column72.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column72")
            Me.column72.ExtendedProperties.Add("Generator_UserColumnName", "72")
            MyBase.Columns.Add(Me.column72)
            Me.column73 = New Global.System.Data.DataColumn("73", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column73.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column73")
            Me.column73.ExtendedProperties.Add("Generator_UserColumnName", "73")
            MyBase.Columns.Add(Me.column73)
            Me.column74 = New Global.System.Data.DataColumn("74", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column74.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column74")
            Me.column74.ExtendedProperties.Add("Generator_UserColumnName", "74")
            MyBase.Columns.Add(Me.column74)
            Me.column75 = New Global.System.Data.DataColumn("75", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column75.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column75")
            Me.column75.ExtendedProperties.Add("Generator_UserColumnName", "75")
            MyBase.Columns.Add(Me.column75)
            Me.column76 = New Global.System.Data.DataColumn("76", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column76.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column76")
            Me.column76.ExtendedProperties.Add("Generator_UserColumnName", "76")
            MyBase.Columns.Add(Me.column76)
            Me.column77 = New Global.System.Data.DataColumn("77", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column77.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column77")
            Me.column77.ExtendedProperties.Add("Generator_UserColumnName", "77")
            MyBase.Columns.Add(Me.column77)
            Me.column78 = New Global.System.Data.DataColumn("78", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column78.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column78")
            Me.column78.ExtendedProperties.Add("Generator_UserColumnName", "78")
            MyBase.Columns.Add(Me.column78)
            Me.column79 = New Global.System.Data.DataColumn("79", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column79.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column79")
            Me.column79.ExtendedProperties.Add("Generator_UserColumnName", "79")
            MyBase.Columns.Add(Me.column79)
            Me.column80 = New Global.System.Data.DataColumn("80", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column80.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column80")
            Me.column80.ExtendedProperties.Add("Generator_UserColumnName", "80")
            MyBase.Columns.Add(Me.column80)
            Me.column81 = New Global.System.Data.DataColumn("81", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column81.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column81")
            Me.column81.ExtendedProperties.Add("Generator_UserColumnName", "81")
            MyBase.Columns.Add(Me.column81)
            Me.column82 = New Global.System.Data.DataColumn("82", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column82.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column82")
            Me.column82.ExtendedProperties.Add("Generator_UserColumnName", "82")
            MyBase.Columns.Add(Me.column82)
            Me.column83 = New Global.System.Data.DataColumn("83", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column83.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column83")
            Me.column83.ExtendedProperties.Add("Generator_UserColumnName", "83")
            MyBase.Columns.Add(Me.column83)
            Me.column84 = New Global.System.Data.DataColumn("84", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column84.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column84")
            Me.column84.ExtendedProperties.Add("Generator_UserColumnName", "84")
            MyBase.Columns.Add(Me.column84)
            Me.column85 = New Global.System.Data.DataColumn("85", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column85.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column85")
            Me.column85.ExtendedProperties.Add("Generator_UserColumnName", "85")
            MyBase.Columns.Add(Me.column85)
            Me.column86 = New Global.System.Data.DataColumn("86", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column86.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column86")
            Me.column86.ExtendedProperties.Add("Generator_UserColumnName", "86")
            MyBase.Columns.Add(Me.column86)
            Me.column87 = New Global.System.Data.DataColumn("87", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column87.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column87")
            Me.column87.ExtendedProperties.Add("Generator_UserColumnName", "87")
            MyBase.Columns.Add(Me.column87)
            Me.column88 = New Global.System.Data.DataColumn("88", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column88.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column88")
            Me.column88.ExtendedProperties.Add("Generator_UserColumnName", "88")
            MyBase.Columns.Add(Me.column88)
            Me.column89 = New Global.System.Data.DataColumn("89", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column89.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column89")
            Me.column89.ExtendedProperties.Add("Generator_UserColumnName", "89")
            MyBase.Columns.Add(Me.column89)
            Me.column90 = New Global.System.Data.DataColumn("90", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column90.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column90")
            Me.column90.ExtendedProperties.Add("Generator_UserColumnName", "90")
            MyBase.Columns.Add(Me.column90)
            Me.column91 = New Global.System.Data.DataColumn("91", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column91.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column91")
            Me.column91.ExtendedProperties.Add("Generator_UserColumnName", "91")
            MyBase.Columns.Add(Me.column91)
            Me.column92 = New Global.System.Data.DataColumn("92", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column92.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column92")
            Me.column92.ExtendedProperties.Add("Generator_UserColumnName", "92")
            MyBase.Columns.Add(Me.column92)
            Me.column93 = New Global.System.Data.DataColumn("93", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column93.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column93")
            Me.column93.ExtendedProperties.Add("Generator_UserColumnName", "93")
            MyBase.Columns.Add(Me.column93)
            Me.column94 = New Global.System.Data.DataColumn("94", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column94.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column94")
            Me.column94.ExtendedProperties.Add("Generator_UserColumnName", "94")
            MyBase.Columns.Add(Me.column94)
            Me.column95 = New Global.System.Data.DataColumn("95", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column95.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column95")
            Me.column95.ExtendedProperties.Add("Generator_UserColumnName", "95")
            MyBase.Columns.Add(Me.column95)
            Me.column96 = New Global.System.Data.DataColumn("96", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column96.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column96")
            Me.column96.ExtendedProperties.Add("Generator_UserColumnName", "96")
            MyBase.Columns.Add(Me.column96)
            Me.column97 = New Global.System.Data.DataColumn("97", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column97.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column97")
            Me.column97.ExtendedProperties.Add("Generator_UserColumnName", "97")
            MyBase.Columns.Add(Me.column97)
            Me.column98 = New Global.System.Data.DataColumn("98", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column98.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column98")
            Me.column98.ExtendedProperties.Add("Generator_UserColumnName", "98")
            MyBase.Columns.Add(Me.column98)
            Me.column99 = New Global.System.Data.DataColumn("99", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column99.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column99")
            Me.column99.ExtendedProperties.Add("Generator_UserColumnName", "99")
            MyBase.Columns.Add(Me.column99)
            Me.column100 = New Global.System.Data.DataColumn("100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column100.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column100")
            Me.column100.ExtendedProperties.Add("Generator_UserColumnName", "100")
            MyBase.Columns.Add(Me.column100)
            Me.column101 = New Global.System.Data.DataColumn("101", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column101.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column101")
            Me.column101.ExtendedProperties.Add("Generator_UserColumnName", "101")
            MyBase.Columns.Add(Me.column101)
            Me.column102 = New Global.System.Data.DataColumn("102", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column102.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column102")
            Me.column102.ExtendedProperties.Add("Generator_UserColumnName", "102")
            MyBase.Columns.Add(Me.column102)
            Me.column103 = New Global.System.Data.DataColumn("103", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column103.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column103")
            Me.column103.ExtendedProperties.Add("Generator_UserColumnName", "103")
            MyBase.Columns.Add(Me.column103)
            Me.column104 = New Global.System.Data.DataColumn("104", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column104.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column104")
            Me.column104.ExtendedProperties.Add("Generator_UserColumnName", "104")
            MyBase.Columns.Add(Me.column104)
            Me.column105 = New Global.System.Data.DataColumn("105", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column105.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column105")
            Me.column105.ExtendedProperties.Add("Generator_UserColumnName", "105")
            MyBase.Columns.Add(Me.column105)
            Me.column106 = New Global.System.Data.DataColumn("106", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column106.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column106")
            Me.column106.ExtendedProperties.Add("Generator_UserColumnName", "106")
            MyBase.Columns.Add(Me.column106)
            Me.column107 = New Global.System.Data.DataColumn("107", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column107.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column107")
            Me.column107.ExtendedProperties.Add("Generator_UserColumnName", "107")
            MyBase.Columns.Add(Me.column107)
            Me.column108 = New Global.System.Data.DataColumn("108", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column108.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column108")
            Me.column108.ExtendedProperties.Add("Generator_UserColumnName", "108")
            MyBase.Columns.Add(Me.column108)
            Me.column109 = New Global.System.Data.DataColumn("109", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column109.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column109")
            Me.column109.ExtendedProperties.Add("Generator_UserColumnName", "109")
            MyBase.Columns.Add(Me.column109)
            Me.column110 = New Global.System.Data.DataColumn("110", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column110.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column110")
            Me.column110.ExtendedProperties.Add("Generator_UserColumnName", "110")
            MyBase.Columns.Add(Me.column110)
            Me.column111 = New Global.System.Data.DataColumn("111", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column111.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column111")
            Me.column111.ExtendedProperties.Add("Generator_UserColumnName", "111")
            MyBase.Columns.Add(Me.column111)
            Me.column112 = New Global.System.Data.DataColumn("112", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column112.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column112")
            Me.column112.ExtendedProperties.Add("Generator_UserColumnName", "112")
            MyBase.Columns.Add(Me.column112)
            Me.column113 = New Global.System.Data.DataColumn("113", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column113.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column113")
            Me.column113.ExtendedProperties.Add("Generator_UserColumnName", "113")
            MyBase.Columns.Add(Me.column113)
            Me.column114 = New Global.System.Data.DataColumn("114", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column114.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column114")
            Me.column114.ExtendedProperties.Add("Generator_UserColumnName", "114")
            MyBase.Columns.Add(Me.column114)
            Me.column115 = New Global.System.Data.DataColumn("115", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column115.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column115")
            Me.column115.ExtendedProperties.Add("Generator_UserColumnName", "115")
            MyBase.Columns.Add(Me.column115)
            Me.column116 = New Global.System.Data.DataColumn("116", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column116.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column116")
            Me.column116.ExtendedProperties.Add("Generator_UserColumnName", "116")
            MyBase.Columns.Add(Me.column116)
            Me.column117 = New Global.System.Data.DataColumn("117", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column117.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column117")
            Me.column117.ExtendedProperties.Add("Generator_UserColumnName", "117")
            MyBase.Columns.Add(Me.column117)
            Me.column118 = New Global.System.Data.DataColumn("118", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column118.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column118")
            Me.column118.ExtendedProperties.Add("Generator_UserColumnName", "118")
            MyBase.Columns.Add(Me.column118)
            Me.column119 = New Global.System.Data.DataColumn("119", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column119.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column119")
            Me.column119.ExtendedProperties.Add("Generator_UserColumnName", "119")
            MyBase.Columns.Add(Me.column119)
            Me.column120 = New Global.System.Data.DataColumn("120", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column120.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column120")
            Me.column120.ExtendedProperties.Add("Generator_UserColumnName", "120")
            MyBase.Columns.Add(Me.column120)
            Me.columnImageFile = New Global.System.Data.DataColumn("ImageFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageFile)
            Me.columnStudClass = New Global.System.Data.DataColumn("StudClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudClass)
            Me.columnStudBand = New Global.System.Data.DataColumn("StudBand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudBand)
            Me.columnClassName.MaxLength = 255
            Me.columnIdentityNo.MaxLength = 100
            Me.columnStudentNo.MaxLength = 100
            Me.columnStudentName.MaxLength = 100
            Me.columnSubject.MaxLength = 255
            Me.columnMarks.MaxLength = 100
            Me.columnTest.MaxLength = 60
            Me.column01.MaxLength = 100
            Me.column02.MaxLength = 20
            Me.column03.MaxLength = 20
            Me.column04.MaxLength = 20
            Me.column05.MaxLength = 20
            Me.column06.MaxLength = 20
            Me.column07.MaxLength = 20
            Me.column08.MaxLength = 20
            Me.column09.MaxLength = 20
            Me.column10.MaxLength = 20
            Me.column11.MaxLength = 20
            Me.column12.MaxLength = 20
            Me.column13.MaxLength = 20
            Me.column14.MaxLength = 20
            Me.column15.MaxLength = 20
            Me.column16.MaxLength = 20
            Me.column17.MaxLength = 20
            Me.column18.MaxLength = 20
            Me.column19.MaxLength = 20
            Me.column20.MaxLength = 20
            Me.column21.MaxLength = 20
            Me.column22.MaxLength = 20
            Me.column23.MaxLength = 20
            Me.column24.MaxLength = 20
            Me.column25.MaxLength = 20
            Me.column26.MaxLength = 20
            Me.column27.MaxLength = 20
            Me.column28.MaxLength = 20
            Me.column29.MaxLength = 20
            Me.column30.MaxLength = 20
            Me.column31.MaxLength = 20
            Me.column32.MaxLength = 20
            Me.column33.MaxLength = 20
            Me.column34.MaxLength = 20
            Me.column35.MaxLength = 20
            Me.column36.MaxLength = 20
            Me.column37.MaxLength = 20
            Me.column38.MaxLength = 20
            Me.column39.MaxLength = 20
            Me.column40.MaxLength = 20
            Me.column41.MaxLength = 20
            Me.column42.MaxLength = 20
            Me.column43.MaxLength = 20
            Me.column44.MaxLength = 20
            Me.column45.MaxLength = 20
            Me.column46.MaxLength = 20
            Me.column47.MaxLength = 20
            Me.column48.MaxLength = 20
            Me.column49.MaxLength = 20
            Me.column50.MaxLength = 20
            Me.column51.MaxLength = 20
            Me.column52.MaxLength = 20
            Me.column53.MaxLength = 20
            Me.column54.MaxLength = 20
            Me.column55.MaxLength = 20
            Me.column56.MaxLength = 20
            Me.column57.MaxLength = 20
            Me.column58.MaxLength = 20
            Me.column59.MaxLength = 20
            Me.column60.MaxLength = 20
            Me.column61.MaxLength = 20
            Me.column62.MaxLength = 20
            Me.column63.MaxLength = 20
            Me.column64.MaxLength = 20
            Me.column65.MaxLength = 20
            Me.column66.MaxLength = 20
            Me.column67.MaxLength = 20
            Me.column68.MaxLength = 20
            Me.column69.MaxLength = 20
            Me.column70.MaxLength = 20
            Me.column71.MaxLength = 20
            Me.column72.MaxLength = 20
            Me.column73.MaxLength = 20
            Me.column74.MaxLength = 20
            Me.column75.MaxLength = 20
            Me.column76.MaxLength = 20
            Me.column77.MaxLength = 20
            Me.column78.MaxLength = 20
            Me.column79.MaxLength = 20
            Me.column80.MaxLength = 20
            Me.column81.MaxLength = 20
            Me.column82.MaxLength = 20
            Me.column83.MaxLength = 20
            Me.column84.MaxLength = 20
            Me.column85.MaxLength = 20
            Me.column86.MaxLength = 20
            Me.column87.MaxLength = 20
            Me.column88.MaxLength = 20
            Me.column89.MaxLength = 20
            Me.column90.MaxLength = 20
            Me.column91.MaxLength = 20
            Me.column92.MaxLength = 20
            Me.column93.MaxLength = 20
            Me.column94.MaxLength = 20
            Me.column95.MaxLength = 20
            Me.column96.MaxLength = 20
            Me.column97.MaxLength = 20
            Me.column98.MaxLength = 20
            Me.column99.MaxLength = 20
            Me.column100.MaxLength = 20
            Me.column101.MaxLength = 20
            Me.column102.MaxLength = 20
            Me.column103.MaxLength = 20
            Me.column104.MaxLength = 50
            Me.column105.MaxLength = 255
            Me.column106.MaxLength = 255
            Me.column107.MaxLength = 255
            Me.column108.MaxLength = 255
            Me.column109.MaxLength = 255
            Me.column110.MaxLength = 255
            Me.column111.MaxLength = 255
            Me.column112.MaxLength = 255
            Me.column113.MaxLength = 255
            Me.column114.MaxLength = 255
            Me.column115.MaxLength = 255
            Me.column116.MaxLength = 255
            Me.column117.MaxLength = 255
            Me.column118.MaxLength = 255
            Me.column119.MaxLength = 255
            Me.column120.MaxLength = 255
            Me.columnImageFile.MaxLength = 536870910
            Me.columnStudClass.MaxLength = 255
            Me.columnStudBand.MaxLength = 255
        End Sub
        
    End Class
    
End Class
