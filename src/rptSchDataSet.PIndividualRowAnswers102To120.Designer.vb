Partial Public Class rptSchDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIndividualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _102() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '102' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._102Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _103() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '103' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._103Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _104() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._104Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '104' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._104Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _105() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._105Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '105' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._105Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _106() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._106Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '106' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._106Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _107() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._107Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '107' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._107Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _108() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._108Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '108' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._108Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _109() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._109Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '109' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._109Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _110() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._110Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '110' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._110Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _111() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._111Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '111' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._111Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _112() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._112Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '112' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._112Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _113() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._113Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '113' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._113Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _114() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._114Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '114' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._114Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _115() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._115Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '115' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._115Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _116() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._116Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '116' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._116Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _117() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._117Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '117' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._117Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _118() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._118Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '118' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._118Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _119() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._119Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '119' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._119Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _120() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._120Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '120' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageFile() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual.ImageFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageFile' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual.ImageFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual.StudClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudClass' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual.StudClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudBand() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual.StudBandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudBand' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual.StudBandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassNameNull()
            Me(Me.tablePIndividual.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentityNoNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.IdentityNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentityNoNull()
            Me(Me.tablePIndividual.IdentityNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNoNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.StudentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNoNull()
            Me(Me.tablePIndividual.StudentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tablePIndividual.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tablePIndividual.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarksNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.MarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarksNull()
            Me(Me.tablePIndividual.MarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestNull() As Boolean
            Return Me.IsNull(Me.tablePIndividual.TestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestNull()
            Me(Me.tablePIndividual.TestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_01Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_01Null()
            Me(Me.tablePIndividual._01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_02Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_02Null()
            Me(Me.tablePIndividual._02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_03Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_03Null()
            Me(Me.tablePIndividual._03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_04Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_04Null()
            Me(Me.tablePIndividual._04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_05Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_05Null()
            Me(Me.tablePIndividual._05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_06Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_06Null()
            Me(Me.tablePIndividual._06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_07Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_07Null()
            Me(Me.tablePIndividual._07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_08Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_08Null()
            Me(Me.tablePIndividual._08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_09Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_09Null()
            Me(Me.tablePIndividual._09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10Null()
            Me(Me.tablePIndividual._10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_11Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_11Null()
            Me(Me.tablePIndividual._11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_12Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_12Null()
            Me(Me.tablePIndividual._12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_13Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_13Null()
            Me(Me.tablePIndividual._13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_14Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_14Null()
            Me(Me.tablePIndividual._14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_15Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_15Null()
            Me(Me.tablePIndividual._15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_16Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_16Null()
            Me(Me.tablePIndividual._16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_17Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_17Null()
            Me(Me.tablePIndividual._17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_18Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_18Null()
            Me(Me.tablePIndividual._18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_19Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_19Null()
            Me(Me.tablePIndividual._19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20Null()
            Me(Me.tablePIndividual._20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_21Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_21Null()
            Me(Me.tablePIndividual._21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_22Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_22Null()
            Me(Me.tablePIndividual._22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_23Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_23Null()
            Me(Me.tablePIndividual._23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_24Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_24Null()
            Me(Me.tablePIndividual._24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_25Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_25Null()
            Me(Me.tablePIndividual._25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_26Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_26Null()
            Me(Me.tablePIndividual._26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_27Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_27Null()
            Me(Me.tablePIndividual._27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_28Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_28Null()
            Me(Me.tablePIndividual._28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_29Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_29Null()
            Me(Me.tablePIndividual._29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_30Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_30Null()
            Me(Me.tablePIndividual._30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_31Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_31Null()
            Me(Me.tablePIndividual._31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_32Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_32Null()
            Me(Me.tablePIndividual._32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_33Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_33Null()
            Me(Me.tablePIndividual._33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_34Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_34Null()
            Me(Me.tablePIndividual._34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_35Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_35Null()
            Me(Me.tablePIndividual._35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_36Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_36Null()
            Me(Me.tablePIndividual._36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_37Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_37Null()
            Me(Me.tablePIndividual._37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_38Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._38Column)
        End Function
        
    End Class
    
End Class
