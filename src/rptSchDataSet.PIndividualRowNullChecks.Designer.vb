Option Strict Off
Option Explicit On

Partial Public Class rptSchDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIndividualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_38Null()
            Me(Me.tablePIndividual._38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_39Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_39Null()
            Me(Me.tablePIndividual._39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_40Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_40Null()
            Me(Me.tablePIndividual._40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_41Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_41Null()
            Me(Me.tablePIndividual._41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_42Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_42Null()
            Me(Me.tablePIndividual._42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_43Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_43Null()
            Me(Me.tablePIndividual._43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_44Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_44Null()
            Me(Me.tablePIndividual._44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_45Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_45Null()
            Me(Me.tablePIndividual._45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_46Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_46Null()
            Me(Me.tablePIndividual._46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_47Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_47Null()
            Me(Me.tablePIndividual._47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_48Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_48Null()
            Me(Me.tablePIndividual._48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_49Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_49Null()
            Me(Me.tablePIndividual._49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_50Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_50Null()
            Me(Me.tablePIndividual._50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_51Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._51Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_51Null()
            Me(Me.tablePIndividual._51Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_52Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._52Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_52Null()
            Me(Me.tablePIndividual._52Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_53Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._53Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_53Null()
            Me(Me.tablePIndividual._53Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_54Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._54Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_54Null()
            Me(Me.tablePIndividual._54Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_55Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._55Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_55Null()
            Me(Me.tablePIndividual._55Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_56Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._56Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_56Null()
            Me(Me.tablePIndividual._56Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_57Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._57Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_57Null()
            Me(Me.tablePIndividual._57Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_58Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._58Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_58Null()
            Me(Me.tablePIndividual._58Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_59Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._59Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_59Null()
            Me(Me.tablePIndividual._59Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_60Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_60Null()
            Me(Me.tablePIndividual._60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_61Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._61Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_61Null()
            Me(Me.tablePIndividual._61Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_62Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._62Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_62Null()
            Me(Me.tablePIndividual._62Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_63Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._63Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_63Null()
            Me(Me.tablePIndividual._63Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_64Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._64Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_64Null()
            Me(Me.tablePIndividual._64Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_65Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_65Null()
            Me(Me.tablePIndividual._65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_66Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._66Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_66Null()
            Me(Me.tablePIndividual._66Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_67Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._67Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_67Null()
            Me(Me.tablePIndividual._67Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_68Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._68Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_68Null()
            Me(Me.tablePIndividual._68Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_69Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._69Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_69Null()
            Me(Me.tablePIndividual._69Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_70Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._70Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_70Null()
            Me(Me.tablePIndividual._70Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_71Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._71Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_71Null()
            Me(Me.tablePIndividual._71Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_72Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._72Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_72Null()
            Me(Me.tablePIndividual._72Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_73Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._73Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_73Null()
            Me(Me.tablePIndividual._73Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_74Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._74Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_74Null()
            Me(Me.tablePIndividual._74Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_75Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._75Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_75Null()
            Me(Me.tablePIndividual._75Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_76Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._76Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_76Null()
            Me(Me.tablePIndividual._76Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_77Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._77Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_77Null()
            Me(Me.tablePIndividual._77Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_78Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._78Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_78Null()
            Me(Me.tablePIndividual._78Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_79Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._79Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_79Null()
            Me(Me.tablePIndividual._79Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_80Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._80Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_80Null()
            Me(Me.tablePIndividual._80Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_81Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._81Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_81Null()
            Me(Me.tablePIndividual._81Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_82Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._82Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_82Null()
            Me(Me.tablePIndividual._82Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_83Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._83Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_83Null()
            Me(Me.tablePIndividual._83Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_84Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._84Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_84Null()
            Me(Me.tablePIndividual._84Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_85Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._85Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_85Null()
            Me(Me.tablePIndividual._85Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_86Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._86Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_86Null()
            Me(Me.tablePIndividual._86Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_87Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._87Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_87Null()
            Me(Me.tablePIndividual._87Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_88Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._88Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_88Null()
            Me(Me.tablePIndividual._88Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_89Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._89Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_89Null()
            Me(Me.tablePIndividual._89Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_90Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_90Null()
            Me(Me.tablePIndividual._90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_91Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._91Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_91Null()
            Me(Me.tablePIndividual._91Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_92Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._92Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_92Null()
            Me(Me.tablePIndividual._92Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_93Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_93Null()
            Me(Me.tablePIndividual._93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_94Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._94Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_94Null()
            Me(Me.tablePIndividual._94Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_95Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_95Null()
            Me(Me.tablePIndividual._95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_96Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_96Null()
            Me(Me.tablePIndividual._96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_97Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_97Null()
            Me(Me.tablePIndividual._97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_98Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._98Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_98Null()
            Me(Me.tablePIndividual._98Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_99Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._99Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_99Null()
            Me(Me.tablePIndividual._99Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_100Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_100Null()
            Me(Me.tablePIndividual._100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_101Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._101Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_101Null()
            Me(Me.tablePIndividual._101Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_102Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._102Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_102Null()
            Me(Me.tablePIndividual._102Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_103Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._103Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_103Null()
            Me(Me.tablePIndividual._103Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_104Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._104Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_104Null()
            Me(Me.tablePIndividual._104Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_105Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._105Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_105Null()
            Me(Me.tablePIndividual._105Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_106Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._106Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_106Null()
            Me(Me.tablePIndividual._106Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_107Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._107Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_107Null()
            Me(Me.tablePIndividual._107Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_108Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._108Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_108Null()
            Me(Me.tablePIndividual._108Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_109Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._109Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_109Null()
            Me(Me.tablePIndividual._109Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_110Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._110Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_110Null()
            Me(Me.tablePIndividual._110Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_111Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._111Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_111Null()
            Me(Me.tablePIndividual._111Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_112Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._112Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_112Null()
            Me(Me.tablePIndividual._112Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_113Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._113Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_113Null()
            Me(Me.tablePIndividual._113Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_114Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._114Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_114Null()
            Me(Me.tablePIndividual._114Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_115Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._115Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_115Null()
            Me(Me.tablePIndividual._115Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_116Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._116Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_116Null()
            Me(Me.tablePIndividual._116Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_117Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._117Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_117Null()
            Me(Me.tablePIndividual._117Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_118Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._118Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_118Null()
            Me(Me.tablePIndividual._118Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_119Null() As Boolean
            Return Me.IsNull(Me.tablePIndividual._119Column)
        End Function
        
    End Class
    
End Class
