Option Strict Off
Option Explicit On

Partial Public Class rptSchDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIndividualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _53() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '53' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _54() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '54' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _55() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '55' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _56() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '56' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _57() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._57Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '57' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _58() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._58Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '58' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _59() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._59Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '59' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _60() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._60Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '60' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _61() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._61Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '61' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _62() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._62Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '62' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _63() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._63Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '63' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _64() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._64Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '64' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _65() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '65' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _66() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._66Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '66' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _67() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._67Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '67' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._67Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _68() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._68Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '68' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._68Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _69() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._69Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '69' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._69Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _70() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._70Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '70' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._70Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _71() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._71Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '71' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._71Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _72() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._72Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '72' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._72Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _73() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._73Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '73' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._73Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _74() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._74Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '74' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._74Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _75() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._75Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '75' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _76() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._76Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '76' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._76Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _77() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._77Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '77' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._77Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _78() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._78Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '78' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._78Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _79() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._79Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '79' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._79Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _80() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._80Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '80' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _81() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._81Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '81' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._81Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _82() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._82Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '82' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._82Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _83() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._83Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '83' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._83Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _84() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._84Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '84' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._84Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _85() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._85Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '85' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._85Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _86() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._86Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '86' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._86Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _87() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._87Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '87' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._87Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _88() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._88Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '88' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._88Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _89() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._89Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '89' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._89Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _90() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._90Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '90' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _91() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._91Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '91' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._91Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _92() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._92Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '92' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _93() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._93Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '93' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _94() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._94Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '94' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._94Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _95() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._95Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '95' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _96() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._96Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '96' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _97() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._97Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '97' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _98() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._98Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '98' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._98Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _99() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._99Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '99' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._99Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _100() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '100' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _101() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIndividual._101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '101' in table 'PIndividual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIndividual._101Column) = value
            End Set
        End Property
        
    End Class
    
End Class
