Option Strict Off
Option Explicit On

Imports System

Partial Public Class PatientDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_graph() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_graphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_graph' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_graphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_histogram() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_histogramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_histogram' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_histogramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_Correlation() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_CorrelationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_Correlation' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_CorrelationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_Pie() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_PieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_Pie' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_PieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_advancedanalysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_advancedanalysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_advancedanalysis' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_advancedanalysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_commentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_comment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_commentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_statistic() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_statisticColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_statistic' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_statisticColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_timeperiodstatistics() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_timeperiodstatisticsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_timeperiodstatistics' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_timeperiodstatisticsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_viewallstatistics() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_viewallstatisticsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_viewallstatistics' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_viewallstatisticsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_average() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_averageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_average' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_averageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_min' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_max' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_pulse() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_pulseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_pulse' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_pulseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_Averaging() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ST_AveragingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ST_Averaging' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ST_AveragingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gr_Last_20_data() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Gr_Last_20_dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Gr_Last 20 data' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Gr_Last_20_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gr_Next_20_data() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Gr_Next_20_dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Gr_Next 20 data' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Gr_Next_20_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property age() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'age' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hh() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.hhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'hh' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.hhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mm() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.mmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'mm' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.mmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_St_Btn_Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_St_Btn_AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_St_Btn_Age' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_St_Btn_AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MZ1_MemoryZon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.MZ1_MemoryZon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'MZ1_MemoryZon1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.MZ1_MemoryZon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MZ2_MemoryZon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.MZ2_MemoryZon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'MZ2_MemoryZon1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.MZ2_MemoryZon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MZ_SaveTheDataID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.MZ_SaveTheDataIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'MZ_SaveTheDataID' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.MZ_SaveTheDataIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_Exit() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_ExitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_Exit' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_ExitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_Incorrectdatarange() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_IncorrectdatarangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_Incorrectdatarange' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_IncorrectdatarangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gr_DeleteOne() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Gr_DeleteOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Gr_DeleteOne' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Gr_DeleteOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gr_DeleteFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Gr_DeleteFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Gr_DeleteFrom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Gr_DeleteFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransformAll() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.TransformAllColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'TransformAll' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.TransformAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transfrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.TransfromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Transfrom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.TransfromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Print_all() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Print_allColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Print all' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Print_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printfrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.PrintfromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Printfrom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.PrintfromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_Edit() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_EditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_Edit' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_EditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_DataForwardingfailure() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_DataForwardingfailureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_DataForwardingfailure' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_DataForwardingfailureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_No_USBdeviceisdetected() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_No_USBdeviceisdetectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_No USBdeviceisdetected' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_No_USBdeviceisdetectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P1_Btn_save() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P1_Btn_saveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P1_Btn_save' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P1_Btn_saveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P1_setSYSDIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P1_setSYSDIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P1_setSYSDIA' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P1_setSYSDIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P3Del_Btn_Del() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P3Del_Btn_DelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P3Del_Btn_Del' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P3Del_Btn_DelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_DATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_DATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_DATA' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_TIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_SYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_SYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_SYS' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_SYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_DIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_DIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_DIA' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_DIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_PULSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_PULSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_PULSE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_PULSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3_show_IHB() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P3_show_IHBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P3_show_IHB' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P3_show_IHBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
