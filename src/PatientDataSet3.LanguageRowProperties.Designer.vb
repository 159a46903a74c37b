Option Strict Off
Option Explicit On

Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_table() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_tableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_table' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_tableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_General() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_GeneralColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_General' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_GeneralColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Dataformat() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_DataformatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Dataformat' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_DataformatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Timefromat() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_TimefromatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Timefromat' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_TimefromatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Metricfromat() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_MetricfromatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Metricfromat' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_MetricfromatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_SetSYS_DIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_SetSYS_DIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_SetSYS_DIA' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_SetSYS_DIAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_JNC7standard() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_JNC7standardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_JNC7standard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_JNC7standardColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_SYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_SYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_SYS' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_SYSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_DIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_DIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_DIA' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_DIAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_mmHg() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_mmHgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_mmHg' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_mmHgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_LanguageSelect() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_LanguageSelectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_LanguageSelect' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_LanguageSelectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_4' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_5' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_6' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_7' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_BackupAllfile() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_BackupAllfileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_BackupAllfile' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_BackupAllfileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_export() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_exportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_export' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_exportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Importfile() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_ImportfileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Importfile' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_ImportfileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Import() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_ImportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Import' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_ImportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Cop1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Cop1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Cop1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Cop1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Cop2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Cop2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Cop2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Cop2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Cop3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Cop3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Cop3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Cop3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Cop4() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Cop4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Cop4' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Cop4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Cop5() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Cop5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Cop5' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Cop5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Cancel() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_CancelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Cancel' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_CancelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_ok() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_okColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_ok' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_okColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Normal() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_NormalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Normal' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_NormalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Borderline() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_BorderlineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Borderline' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_BorderlineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_H1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_H1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_H1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_H1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_H2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_H2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_H2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_H2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P1_Btn_Del() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P1_Btn_DelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P1_Btn_Del' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P1_Btn_DelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P1_Btn_quit() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P1_Btn_quitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P1_Btn_quit' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P1_Btn_quitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P2_Btn_Import() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P2_Btn_ImportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P2_Btn_Import' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P2_Btn_ImportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P2_Btn_Export() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P2_Btn_ExportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P2_Btn_Export' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P2_Btn_ExportColumn) = value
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
        Public Property T1_time_period() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_time_periodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_time period' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_time_periodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_from() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_fromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_from' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_fromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_to() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_toColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_to' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_toColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_View_all_readings() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_View_all_readingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_View all readings' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_View_all_readingsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_Only_morning_readings() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.T1_Only_morning_readingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'T1_Only morning readings' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.T1_Only_morning_readingsColumn) = value
            End Set
        End Property

    End Class

End Class
