Partial Public Class rptSchDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIndividualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _04() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '04' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _05() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '05' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _06() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '06' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _07() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '07' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _08() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '08' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _09() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '09' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _12() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _13() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _14() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _15() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _16() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _17() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _18() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _19() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _21() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _22() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _23() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '23' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _24() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '24' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _26() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '26' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _27() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '27' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _28() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '28' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _29() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '29' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _30() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '30' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _31() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '31' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _32() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '32' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _33() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '33' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _34() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '34' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _35() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '35' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _36() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '36' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _37() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '37' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _38() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '38' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _39() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '39' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _40() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '40' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _41() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '41' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _42() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '42' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _43() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '43' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _44() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '44' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _45() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '45' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _46() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '46' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _47() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '47' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _48() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '48' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _49() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '49' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _50() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._50Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '50' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _51() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '51' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _52() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '52' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._52Column) = value
            End Set
        End Property
        
    End Class
    
End Class
