Option Strict Off
Option Explicit On

Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_SetSYS_DIANull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_SetSYS_DIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_SetSYS_DIANull()
            Me(Me.tableLanguage.P2_SetSYS_DIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_JNC7standardNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_JNC7standardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_JNC7standardNull()
            Me(Me.tableLanguage.P2_JNC7standardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_SYSNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_SYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_SYSNull()
            Me(Me.tableLanguage.P2_SYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_DIANull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_DIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_DIANull()
            Me(Me.tableLanguage.P2_DIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_mmHgNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_mmHgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_mmHgNull()
            Me(Me.tableLanguage.P2_mmHgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_LanguageSelectNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_LanguageSelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_LanguageSelectNull()
            Me(Me.tableLanguage.P2_LanguageSelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_1Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_1Null()
            Me(Me.tableLanguage.P2_Language_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_2Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_2Null()
            Me(Me.tableLanguage.P2_Language_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_3Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_3Null()
            Me(Me.tableLanguage.P2_Language_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_4Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_4Null()
            Me(Me.tableLanguage.P2_Language_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_5Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_5Null()
            Me(Me.tableLanguage.P2_Language_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_6Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_6Null()
            Me(Me.tableLanguage.P2_Language_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_7Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_7Null()
            Me(Me.tableLanguage.P2_Language_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_8Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_8Null()
            Me(Me.tableLanguage.P2_Language_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_BackupAllfileNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_BackupAllfileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_BackupAllfileNull()
            Me(Me.tableLanguage.P2_BackupAllfileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_exportNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_exportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_exportNull()
            Me(Me.tableLanguage.P2_exportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_ImportfileNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_ImportfileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_ImportfileNull()
            Me(Me.tableLanguage.P2_ImportfileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_ImportNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_ImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_ImportNull()
            Me(Me.tableLanguage.P2_ImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Cop1Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Cop1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Cop1Null()
            Me(Me.tableLanguage.P2_Cop1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Cop2Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Cop2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Cop2Null()
            Me(Me.tableLanguage.P2_Cop2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Cop3Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Cop3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Cop3Null()
            Me(Me.tableLanguage.P2_Cop3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Cop4Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Cop4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Cop4Null()
            Me(Me.tableLanguage.P2_Cop4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Cop5Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Cop5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Cop5Null()
            Me(Me.tableLanguage.P2_Cop5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_CancelNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_CancelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_CancelNull()
            Me(Me.tableLanguage.P2_CancelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_okNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_okColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_okNull()
            Me(Me.tableLanguage.P2_okColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_NormalNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_NormalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_NormalNull()
            Me(Me.tableLanguage.P2_NormalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_BorderlineNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_BorderlineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_BorderlineNull()
            Me(Me.tableLanguage.P2_BorderlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_H1Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_H1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_H1Null()
            Me(Me.tableLanguage.P2_H1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_H2Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_H2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_H2Null()
            Me(Me.tableLanguage.P2_H2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P1_Btn_DelNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P1_Btn_DelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P1_Btn_DelNull()
            Me(Me.tableLanguage.Msg_P1_Btn_DelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P1_Btn_quitNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P1_Btn_quitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P1_Btn_quitNull()
            Me(Me.tableLanguage.Msg_P1_Btn_quitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P2_Btn_ImportNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P2_Btn_ImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P2_Btn_ImportNull()
            Me(Me.tableLanguage.Msg_P2_Btn_ImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P2_Btn_ExportNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P2_Btn_ExportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P2_Btn_ExportNull()
            Me(Me.tableLanguage.Msg_P2_Btn_ExportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_IncorrectdatarangeNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_IncorrectdatarangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_IncorrectdatarangeNull()
            Me(Me.tableLanguage.Msg_IncorrectdatarangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_time_periodNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_time_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_time_periodNull()
            Me(Me.tableLanguage.T1_time_periodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_fromNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_fromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_fromNull()
            Me(Me.tableLanguage.T1_fromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_toNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_toColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_toNull()
            Me(Me.tableLanguage.T1_toColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_View_all_readingsNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_View_all_readingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_View_all_readingsNull()
            Me(Me.tableLanguage.T1_View_all_readingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_Only_morning_readingsNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_Only_morning_readingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_Only_morning_readingsNull()
            Me(Me.tableLanguage.T1_Only_morning_readingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_Only_evening_readingsNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_Only_evening_readingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_Only_evening_readingsNull()
            Me(Me.tableLanguage.T1_Only_evening_readingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_CompareNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_CompareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_CompareNull()
            Me(Me.tableLanguage.T1_CompareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_WeeklyNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_WeeklyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_WeeklyNull()
            Me(Me.tableLanguage.T1_WeeklyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_MonthlyNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_MonthlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_MonthlyNull()
            Me(Me.tableLanguage.T1_MonthlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_YearlyNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_YearlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_YearlyNull()
            Me(Me.tableLanguage.T1_YearlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_graphNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_graphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_graphNull()
            Me(Me.tableLanguage.T1_graphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_histogramNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_histogramColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_histogramNull()
            Me(Me.tableLanguage.T1_histogramColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_CorrelationNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_CorrelationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_CorrelationNull()
            Me(Me.tableLanguage.T1_CorrelationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_PieNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_PieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_PieNull()
            Me(Me.tableLanguage.T1_PieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_advancedanalysisNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_advancedanalysisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_advancedanalysisNull()
            Me(Me.tableLanguage.T1_advancedanalysisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_commentNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_commentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_commentNull()
            Me(Me.tableLanguage.T1_commentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_statisticNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.T1_statisticColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_statisticNull()
            Me(Me.tableLanguage.T1_statisticColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_timeperiodstatisticsNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_timeperiodstatisticsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_timeperiodstatisticsNull()
            Me(Me.tableLanguage.ST_timeperiodstatisticsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_viewallstatisticsNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_viewallstatisticsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_viewallstatisticsNull()
            Me(Me.tableLanguage.ST_viewallstatisticsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_averageNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_averageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_averageNull()
            Me(Me.tableLanguage.ST_averageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_minNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_minNull()
            Me(Me.tableLanguage.ST_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_maxNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_maxNull()
            Me(Me.tableLanguage.ST_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_pulseNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_pulseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_pulseNull()
            Me(Me.tableLanguage.ST_pulseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_AveragingNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ST_AveragingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_AveragingNull()
            Me(Me.tableLanguage.ST_AveragingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_St_Btn_AgeNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_St_Btn_AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_St_Btn_AgeNull()
            Me(Me.tableLanguage.Msg_St_Btn_AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGr_Last_20_dataNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Gr_Last_20_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGr_Last_20_dataNull()
            Me(Me.tableLanguage.Gr_Last_20_dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGr_Next_20_dataNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Gr_Next_20_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGr_Next_20_dataNull()
            Me(Me.tableLanguage.Gr_Next_20_dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGr_DeleteOneNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Gr_DeleteOneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGr_DeleteOneNull()
            Me(Me.tableLanguage.Gr_DeleteOneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGr_DeleteFromNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Gr_DeleteFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGr_DeleteFromNull()
            Me(Me.tableLanguage.Gr_DeleteFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshhNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.hhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethhNull()
            Me(Me.tableLanguage.hhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmmNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.mmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmmNull()
            Me(Me.tableLanguage.mmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMZ1_MemoryZon1Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.MZ1_MemoryZon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMZ1_MemoryZon1Null()
            Me(Me.tableLanguage.MZ1_MemoryZon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMZ2_MemoryZon1Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.MZ2_MemoryZon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMZ2_MemoryZon1Null()
            Me(Me.tableLanguage.MZ2_MemoryZon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMZ_SaveTheDataIDNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.MZ_SaveTheDataIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMZ_SaveTheDataIDNull()
            Me(Me.tableLanguage.MZ_SaveTheDataIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransformAllNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.TransformAllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransformAllNull()
            Me(Me.tableLanguage.TransformAllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransfromNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.TransfromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransfromNull()
            Me(Me.tableLanguage.TransfromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrint_allNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Print_allColumn)
        End Function
        
    End Class
    
End Class
