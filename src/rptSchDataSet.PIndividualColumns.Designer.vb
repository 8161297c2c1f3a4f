Option Strict Off
Option Explicit On

Partial Public Class rptSchDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIndividualDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _82Column() As Global.System.Data.DataColumn
            Get
                Return Me.column82
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _83Column() As Global.System.Data.DataColumn
            Get
                Return Me.column83
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _84Column() As Global.System.Data.DataColumn
            Get
                Return Me.column84
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _85Column() As Global.System.Data.DataColumn
            Get
                Return Me.column85
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _86Column() As Global.System.Data.DataColumn
            Get
                Return Me.column86
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _87Column() As Global.System.Data.DataColumn
            Get
                Return Me.column87
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _88Column() As Global.System.Data.DataColumn
            Get
                Return Me.column88
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _89Column() As Global.System.Data.DataColumn
            Get
                Return Me.column89
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _90Column() As Global.System.Data.DataColumn
            Get
                Return Me.column90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _91Column() As Global.System.Data.DataColumn
            Get
                Return Me.column91
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _92Column() As Global.System.Data.DataColumn
            Get
                Return Me.column92
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _93Column() As Global.System.Data.DataColumn
            Get
                Return Me.column93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _94Column() As Global.System.Data.DataColumn
            Get
                Return Me.column94
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _95Column() As Global.System.Data.DataColumn
            Get
                Return Me.column95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _96Column() As Global.System.Data.DataColumn
            Get
                Return Me.column96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _97Column() As Global.System.Data.DataColumn
            Get
                Return Me.column97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _98Column() As Global.System.Data.DataColumn
            Get
                Return Me.column98
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _99Column() As Global.System.Data.DataColumn
            Get
                Return Me.column99
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column101
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column102
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column103
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column104
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column105
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _106Column() As Global.System.Data.DataColumn
            Get
                Return Me.column106
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _107Column() As Global.System.Data.DataColumn
            Get
                Return Me.column107
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _108Column() As Global.System.Data.DataColumn
            Get
                Return Me.column108
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _109Column() As Global.System.Data.DataColumn
            Get
                Return Me.column109
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _110Column() As Global.System.Data.DataColumn
            Get
                Return Me.column110
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _111Column() As Global.System.Data.DataColumn
            Get
                Return Me.column111
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _112Column() As Global.System.Data.DataColumn
            Get
                Return Me.column112
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _113Column() As Global.System.Data.DataColumn
            Get
                Return Me.column113
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _114Column() As Global.System.Data.DataColumn
            Get
                Return Me.column114
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _115Column() As Global.System.Data.DataColumn
            Get
                Return Me.column115
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _116Column() As Global.System.Data.DataColumn
            Get
                Return Me.column116
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _117Column() As Global.System.Data.DataColumn
            Get
                Return Me.column117
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _118Column() As Global.System.Data.DataColumn
            Get
                Return Me.column118
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _119Column() As Global.System.Data.DataColumn
            Get
                Return Me.column119
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _120Column() As Global.System.Data.DataColumn
            Get
                Return Me.column120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudBandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudBand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PIndividualRow
            Get
                Return CType(Me.Rows(index),PIndividualRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPIndividualRow(ByVal row As PIndividualRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPIndividualRow( _
                    ByVal ClassName As String,  _
                    ByVal IdentityNo As String,  _
                    ByVal StudentNo As String,  _
                    ByVal StudentName As String,  _
                    ByVal Subject As String,  _
                    ByVal Marks As String,  _
                    ByVal Test As String,  _
                    ByVal _01 As String,  _
                    ByVal _02 As String,  _
                    ByVal _03 As String,  _
                    ByVal _04 As String,  _
                    ByVal _05 As String,  _
                    ByVal _06 As String,  _
                    ByVal _07 As String,  _
                    ByVal _08 As String,  _
                    ByVal _09 As String,  _
                    ByVal _10 As String,  _
                    ByVal _11 As String,  _
                    ByVal _12 As String,  _
                    ByVal _13 As String,  _
                    ByVal _14 As String,  _
                    ByVal _15 As String,  _
                    ByVal _16 As String,  _
                    ByVal _17 As String,  _
                    ByVal _18 As String,  _
                    ByVal _19 As String,  _
                    ByVal _20 As String,  _
                    ByVal _21 As String,  _
                    ByVal _22 As String,  _
                    ByVal _23 As String,  _
                    ByVal _24 As String,  _
                    ByVal _25 As String,  _
                    ByVal _26 As String,  _
                    ByVal _27 As String,  _
                    ByVal _28 As String,  _
                    ByVal _29 As String,  _
                    ByVal _30 As String,  _
                    ByVal _31 As String,  _
                    ByVal _32 As String,  _
                    ByVal _33 As String,  _
                    ByVal _34 As String,  _
                    ByVal _35 As String,  _
                    ByVal _36 As String,  _
                    ByVal _37 As String,  _
                    ByVal _38 As String,  _
                    ByVal _39 As String,  _
                    ByVal _40 As String,  _
                    ByVal _41 As String,  _
                    ByVal _42 As String,  _
                    ByVal _43 As String,  _
                    ByVal _44 As String,  _
                    ByVal _45 As String,  _
                    ByVal _46 As String,  _
                    ByVal _47 As String,  _
                    ByVal _48 As String,  _
                    ByVal _49 As String,  _
                    ByVal _50 As String,  _
                    ByVal _51 As String,  _
                    ByVal _52 As String,  _
                    ByVal _53 As String,  _
                    ByVal _54 As String,  _
                    ByVal _55 As String,  _
                    ByVal _56 As String,  _
                    ByVal _57 As String,  _
                    ByVal _58 As String,  _
                    ByVal _59 As String,  _
                    ByVal _60 As String,  _
                    ByVal _61 As String,  _
                    ByVal _62 As String,  _
                    ByVal _63 As String,  _
                    ByVal _64 As String,  _
                    ByVal _65 As String,  _
                    ByVal _66 As String,  _
                    ByVal _67 As String,  _
                    ByVal _68 As String,  _
                    ByVal _69 As String,  _
                    ByVal _70 As String,  _
                    ByVal _71 As String,  _
                    ByVal _72 As String,  _
                    ByVal _73 As String,  _
                    ByVal _74 As String,  _
                    ByVal _75 As String,  _
                    ByVal _76 As String,  _
                    ByVal _77 As String,  _
                    ByVal _78 As String,  _
                    ByVal _79 As String,  _
                    ByVal _80 As String,  _
                    ByVal _81 As String,  _
                    ByVal _82 As String,  _
                    ByVal _83 As String,  _
                    ByVal _84 As String,  _
                    ByVal _85 As String,  _
                    ByVal _86 As String,  _
                    ByVal _87 As String,  _
                    ByVal _88 As String,  _
                    ByVal _89 As String,  _
                    ByVal _90 As String,  _
                    ByVal _91 As String,  _
                    ByVal _92 As String,  _
                    ByVal _93 As String,  _
                    ByVal _94 As String,  _
                    ByVal _95 As String,  _
                    ByVal _96 As String,  _
                    ByVal _97 As String,  _
                    ByVal _98 As String,  _
                    ByVal _99 As String,  _
                    ByVal _100 As String,  _
                    ByVal _101 As String,  _
                    ByVal _102 As String,  _
                    ByVal _103 As String,  _
                    ByVal _104 As String,  _
                    ByVal _105 As String,  _
                    ByVal _106 As String,  _
                    ByVal _107 As String,  _
                    ByVal _108 As String,  _
                    ByVal _109 As String,  _
                    ByVal _110 As String,  _
                    ByVal _111 As String,  _
                    ByVal _112 As String,  _
                    ByVal _113 As String,  _
                    ByVal _114 As String,  _
                    ByVal _115 As String,  _
                    ByVal _116 As String,  _
                    ByVal _117 As String,  _
                    ByVal _118 As String,  _
                    ByVal _119 As String,  _
                    ByVal _120 As String,  _
                    ByVal ImageFile As String,  _
                    ByVal StudClass As String,  _
                    ByVal StudBand As String) As PIndividualRow
            Dim rowPIndividualRow As PIndividualRow = CType(Me.NewRow,PIndividualRow)
            Dim columnValuesArray() As Object = New Object() {ClassName, IdentityNo, StudentNo, StudentName, Subject, Marks, Test, _01, _02, _03, _04, _05, _06, _07, _08, _09, _10, _11, _12, _13, _14, _15, _16, _17, _18, _19, _20, _21, _22, _23, _24, _25, _26, _27, _28, _29, _30, _31, _32, _33, _34, _35, _36, _37, _38, _39, _40, _41, _42, _43, _44, _45, _46, _47, _48, _49, _50, _51, _52, _53, _54, _55, _56, _57, _58, _59, _60, _61, _62, _63, _64, _65, _66, _67, _68, _69, _70, _71, _72, _73, _74, _75, _76, _77, _78, _79, _80, _81, _82, _83, _84, _85, _86, _87, _88, _89, _90, _91, _92, _93, _94, _95, _96, _97, _98, _99, _100, _101, _102, _103, _104, _105, _106, _107, _108, _109, _110, _111, _112, _113, _114, _115, _116, _117, _118, _119, _120, ImageFile, StudClass, StudBand}
            rowPIndividualRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPIndividualRow)
            Return rowPIndividualRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PIndividualDataTable = CType(MyBase.Clone,PIndividualDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PIndividualDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClassName = Me.Columns("ClassName")
            Me.columnIdentityNo = Me.Columns("IdentityNo")
            Me.columnStudentNo = Me.Columns("StudentNo")
            Me.columnStudentName = Me.Columns("StudentName")
            Me.columnSubject = Me.Columns("Subject")
            Me.columnMarks = Me.Columns("Marks")
            Me.columnTest = Me.Columns("Test")
            Me.column01 = Me.Columns("01")
            Me.column02 = Me.Columns("02")
            Me.column03 = Me.Columns("03")
            Me.column04 = Me.Columns("04")
            Me.column05 = Me.Columns("05")
            Me.column06 = Me.Columns("06")
            Me.column07 = Me.Columns("07")
            Me.column08 = Me.Columns("08")
            Me.column09 = Me.Columns("09")
            Me.column10 = Me.Columns("10")
            Me.column11 = Me.Columns("11")
            Me.column12 = Me.Columns("12")
            Me.column13 = Me.Columns("13")
            Me.column14 = Me.Columns("14")
            Me.column15 = Me.Columns("15")
            Me.column16 = Me.Columns("16")
            Me.column17 = Me.Columns("17")
            Me.column18 = Me.Columns("18")
            Me.column19 = Me.Columns("19")
            Me.column20 = Me.Columns("20")
            Me.column21 = Me.Columns("21")
            Me.column22 = Me.Columns("22")
            Me.column23 = Me.Columns("23")
            Me.column24 = Me.Columns("24")
            Me.column25 = Me.Columns("25")
            Me.column26 = Me.Columns("26")
            Me.column27 = Me.Columns("27")
            Me.column28 = Me.Columns("28")
            Me.column29 = Me.Columns("29")
            Me.column30 = Me.Columns("30")
            Me.column31 = Me.Columns("31")
            Me.column32 = Me.Columns("32")
            Me.column33 = Me.Columns("33")
            Me.column34 = Me.Columns("34")
            Me.column35 = Me.Columns("35")
            Me.column36 = Me.Columns("36")
            Me.column37 = Me.Columns("37")
            Me.column38 = Me.Columns("38")
            Me.column39 = Me.Columns("39")
            Me.column40 = Me.Columns("40")
            Me.column41 = Me.Columns("41")
            Me.column42 = Me.Columns("42")
            Me.column43 = Me.Columns("43")
            Me.column44 = Me.Columns("44")
            Me.column45 = Me.Columns("45")
            Me.column46 = Me.Columns("46")
            Me.column47 = Me.Columns("47")
            Me.column48 = Me.Columns("48")
            Me.column49 = Me.Columns("49")
            Me.column50 = Me.Columns("50")
            Me.column51 = Me.Columns("51")
            Me.column52 = Me.Columns("52")
            Me.column53 = Me.Columns("53")
            Me.column54 = Me.Columns("54")
            Me.column55 = Me.Columns("55")
            Me.column56 = Me.Columns("56")
            Me.column57 = Me.Columns("57")
            Me.column58 = Me.Columns("58")
            Me.column59 = Me.Columns("59")
            Me.column60 = Me.Columns("60")
            Me.column61 = Me.Columns("61")
            Me.column62 = Me.Columns("62")
            Me.column63 = Me.Columns("63")
            Me.column64 = Me.Columns("64")
            Me.column65 = Me.Columns("65")
            Me.column66 = Me.Columns("66")
            Me.column67 = Me.Columns("67")
            Me.column68 = Me.Columns("68")
            Me.column69 = Me.Columns("69")
            Me.column70 = Me.Columns("70")
            Me.column71 = Me.Columns("71")
            Me.column72 = Me.Columns("72")
            Me.column73 = Me.Columns("73")
            Me.column74 = Me.Columns("74")
            Me.column75 = Me.Columns("75")
            Me.column76 = Me.Columns("76")
            Me.column77 = Me.Columns("77")
            Me.column78 = Me.Columns("78")
            Me.column79 = Me.Columns("79")
            Me.column80 = Me.Columns("80")
            Me.column81 = Me.Columns("81")
            Me.column82 = Me.Columns("82")
            Me.column83 = Me.Columns("83")
            Me.column84 = Me.Columns("84")
            Me.column85 = Me.Columns("85")
            Me.column86 = Me.Columns("86")
            Me.column87 = Me.Columns("87")
            Me.column88 = Me.Columns("88")
            Me.column89 = Me.Columns("89")
            Me.column90 = Me.Columns("90")
            Me.column91 = Me.Columns("91")
            Me.column92 = Me.Columns("92")
            Me.column93 = Me.Columns("93")
            Me.column94 = Me.Columns("94")
            Me.column95 = Me.Columns("95")
            Me.column96 = Me.Columns("96")
            Me.column97 = Me.Columns("97")
            Me.column98 = Me.Columns("98")
            Me.column99 = Me.Columns("99")
            Me.column100 = Me.Columns("100")
            Me.column101 = Me.Columns("101")
            Me.column102 = Me.Columns("102")
            Me.column103 = Me.Columns("103")
            Me.column104 = Me.Columns("104")
            Me.column105 = Me.Columns("105")
            Me.column106 = Me.Columns("106")
            Me.column107 = Me.Columns("107")
            Me.column108 = Me.Columns("108")
            Me.column109 = Me.Columns("109")
            Me.column110 = Me.Columns("110")
            Me.column111 = Me.Columns("111")
            Me.column112 = Me.Columns("112")
            Me.column113 = Me.Columns("113")
            Me.column114 = Me.Columns("114")
            Me.column115 = Me.Columns("115")
            Me.column116 = Me.Columns("116")
            Me.column117 = Me.Columns("117")
            Me.column118 = Me.Columns("118")
            Me.column119 = Me.Columns("119")
            Me.column120 = Me.Columns("120")
            Me.columnImageFile = Me.Columns("ImageFile")
            Me.columnStudClass = Me.Columns("StudClass")
            Me.columnStudBand = Me.Columns("StudBand")
        End Sub
        
    End Class
    
End Class
