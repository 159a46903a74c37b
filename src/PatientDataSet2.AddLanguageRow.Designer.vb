Option Strict Off
Option Explicit On

Partial Public Class PatientDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_toColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_to
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_View_all_readingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_View_all_readings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_Only_morning_readingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Only_morning_readings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_Only_evening_readingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Only_evening_readings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_MonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Monthly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_YearlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Yearly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_time_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_time_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_fromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_from
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_CompareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Compare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_WeeklyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Weekly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_graphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_graph
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_tableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_table
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_patientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_patient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_graphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_graph
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_histogramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_histogram
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_CorrelationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Correlation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_PieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_Pie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_advancedanalysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_advancedanalysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_commentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1_statisticColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1_statistic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_timeperiodstatisticsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_timeperiodstatistics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_viewallstatisticsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_viewallstatistics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_averageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_average
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_maxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_pulseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_pulse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_AveragingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_Averaging
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gr_Last_20_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr_Last_20_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gr_Next_20_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr_Next_20_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_St_Btn_AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_St_Btn_Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MZ1_MemoryZon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMZ1_MemoryZon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MZ2_MemoryZon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMZ2_MemoryZon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MZ_SaveTheDataIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMZ_SaveTheDataID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_ExitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_Exit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_IncorrectdatarangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_Incorrectdatarange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gr_DeleteOneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr_DeleteOne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gr_DeleteFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr_DeleteFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransformAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransformAll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransfromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransfrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Print_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintfromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintfrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_EditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_Edit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_DataForwardingfailureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_DataForwardingfailure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_No_USBdeviceisdetectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_No_USBdeviceisdetected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P1_Btn_saveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P1_Btn_save
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P1_setSYSDIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P1_setSYSDIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P3Del_Btn_DelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P3Del_Btn_Del
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_DATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_SYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_SYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_DIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_DIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_PULSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_PULSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3_show_IHBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_show_IHB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3_show_MAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_show_MAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3_show_BBPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_show_BBP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property form_CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnform_Caption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_BBPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_BBP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InputErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P1_SelectoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P1_Selectone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3_AVGdataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_AVGdata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3_AVGAlldataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_AVGAlldata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3_show_HSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_show_HSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Grid_HSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrid_HSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgressBarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressBar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVGofTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVGofTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSG_NO_PatientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSG_NO_Patient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P3_Btn_DelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P3_Btn_Del
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_pdfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_pdf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SavingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaving
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutofStorageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutofStorage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoPatientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoPatient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RestartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_period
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LanguageRow
            Get
                Return CType(Me.Rows(index),LanguageRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLanguageRow(ByVal row As LanguageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLanguageRow( _
                    ByVal FamilyName As String,  _
                    ByVal GivenName As String,  _
                    ByVal user_ID As String,  _
                    ByVal _11Characters As String,  _
                    ByVal Address As String,  _
                    ByVal PhoneEmail As String,  _
                    ByVal DateOfBirth As String,  _
                    ByVal Day As String,  _
                    ByVal Month As String,  _
                    ByVal Year As String,  _
                    ByVal PersonalDate As String,  _
                    ByVal Weigh As String,  _
                    ByVal Height As String,  _
                    ByVal Sex As String,  _
                    ByVal Sex_Data As String,  _
                    ByVal RiskFactor As String,  _
                    ByVal Smoker As String,  _
                    ByVal Diabetic As String,  _
                    ByVal Cholesterol As String,  _
                    ByVal FamilyHistory As String,  _
                    ByVal Remoark As String,  _
                    ByVal Btn_new As String,  _
                    ByVal Btn_save As String,  _
                    ByVal Btn_delete As String,  _
                    ByVal Btn_savetodoc As String,  _
                    ByVal Btn_datatranster As String,  _
                    ByVal Btn_print As String,  _
                    ByVal Btn_setings As String,  _
                    ByVal Btn_help As String,  _
                    ByVal Btn_quit As String,  _
                    ByVal P2_General As String,  _
                    ByVal P2_Dataformat As String,  _
                    ByVal P2_Timefromat As String,  _
                    ByVal P2_Metricfromat As String,  _
                    ByVal P2_SetSYS_DIA As String,  _
                    ByVal P2_JNC7standard As String,  _
                    ByVal P2_SYS As String,  _
                    ByVal P2_DIA As String,  _
                    ByVal P2_mmHg As String,  _
                    ByVal P2_LanguageSelect As String,  _
                    ByVal P2_Language_1 As String,  _
                    ByVal P2_Language_2 As String,  _
                    ByVal P2_Language_3 As String,  _
                    ByVal P2_Language_4 As String,  _
                    ByVal P2_Language_5 As String,  _
                    ByVal P2_Language_6 As String,  _
                    ByVal P2_Language_7 As String,  _
                    ByVal P2_Language_8 As String,  _
                    ByVal P2_BackupAllfile As String,  _
                    ByVal P2_export As String,  _
                    ByVal P2_Importfile As String,  _
                    ByVal P2_Import As String,  _
                    ByVal P2_Cop1 As String,  _
                    ByVal P2_Cop2 As String,  _
                    ByVal P2_Cop3 As String,  _
                    ByVal P2_Cop4 As String,  _
                    ByVal P2_Cop5 As String,  _
                    ByVal P2_Cancel As String,  _
                    ByVal P2_ok As String,  _
                    ByVal P2_Normal As String,  _
                    ByVal P2_Borderline As String,  _
                    ByVal P2_H1 As String,  _
                    ByVal P2_H2 As String,  _
                    ByVal Msg_P1_Btn_Del As String,  _
                    ByVal Msg_P1_Btn_quit As String,  _
                    ByVal Msg_P2_Btn_Import As String,  _
                    ByVal Msg_P2_Btn_Export As String,  _
                    ByVal T1_to As String,  _
                    ByVal T1_View_all_readings As String,  _
                    ByVal T1_Only_morning_readings As String,  _
                    ByVal T1_Only_evening_readings As String,  _
                    ByVal T1_Monthly As String,  _
                    ByVal T1_Yearly As String,  _
                    ByVal T1_time_period As String,  _
                    ByVal T1_from As String,  _
                    ByVal T1_Compare As String,  _
                    ByVal T1_Weekly As String,  _
                    ByVal Btn_graph As String,  _
                    ByVal Btn_table As String,  _
                    ByVal Btn_patient As String,  _
                    ByVal T1_graph As String,  _
                    ByVal T1_histogram As String,  _
                    ByVal T1_Correlation As String,  _
                    ByVal T1_Pie As String,  _
                    ByVal T1_advancedanalysis As String,  _
                    ByVal T1_comment As String,  _
                    ByVal T1_statistic As String,  _
                    ByVal ST_timeperiodstatistics As String,  _
                    ByVal ST_viewallstatistics As String,  _
                    ByVal ST_average As String,  _
                    ByVal ST_min As String,  _
                    ByVal ST_max As String,  _
                    ByVal ST_pulse As String,  _
                    ByVal ST_Averaging As String,  _
                    ByVal Gr_Last_20_data As String,  _
                    ByVal Gr_Next_20_data As String,  _
                    ByVal age As String,  _
                    ByVal hh As String,  _
                    ByVal mm As String,  _
                    ByVal Msg_St_Btn_Age As String,  _
                    ByVal MZ1_MemoryZon1 As String,  _
                    ByVal MZ2_MemoryZon1 As String,  _
                    ByVal MZ_SaveTheDataID As String,  _
                    ByVal Btn_Exit As String,  _
                    ByVal Msg_Incorrectdatarange As String,  _
                    ByVal Gr_DeleteOne As String,  _
                    ByVal Gr_DeleteFrom As String,  _
                    ByVal TransformAll As String,  _
                    ByVal Transfrom As String,  _
                    ByVal Print_all As String,  _
                    ByVal Printfrom As String,  _
                    ByVal Btn_Edit As String,  _
                    ByVal Msg_DataForwardingfailure As String,  _
                    ByVal Msg_No_USBdeviceisdetected As String,  _
                    ByVal Msg_P1_Btn_save As String,  _
                    ByVal Msg_P1_setSYSDIA As String,  _
                    ByVal Msg_P3Del_Btn_Del As String,  _
                    ByVal Grid_DATA As String,  _
                    ByVal Grid_DATE As String,  _
                    ByVal Grid_TIME As String,  _
                    ByVal Grid_SYS As String,  _
                    ByVal Grid_DIA As String,  _
                    ByVal Grid_PULSE As String,  _
                    ByVal P3_show_IHB As String,  _
                    ByVal P3_show_MAP As String,  _
                    ByVal P3_show_BBP As String,  _
                    ByVal form_Caption As String,  _
                    ByVal Grid_BBP As String,  _
                    ByVal InputError As String,  _
                    ByVal P2_Language_9 As String,  _
                    ByVal Email As String,  _
                    ByVal Msg_P1_Selectone As String,  _
                    ByVal P3_AVGdata As String,  _
                    ByVal P3_AVGAlldata As String,  _
                    ByVal PrintDate As String,  _
                    ByVal P3_show_HSD As String,  _
                    ByVal Grid_HSD As String,  _
                    ByVal ProgressBar As String,  _
                    ByVal AVGofTrans As String,  _
                    ByVal MSG_NO_Patient As String,  _
                    ByVal Search As String,  _
                    ByVal Msg_P3_Btn_Del As String,  _
                    ByVal Msg_pdf As String,  _
                    ByVal ID1 As String,  _
                    ByVal None As String,  _
                    ByVal Deleting As String,  _
                    ByVal Saving As String,  _
                    ByVal OutofStorage As String,  _
                    ByVal NoPatient As String,  _
                    ByVal NoData As String,  _
                    ByVal Yes As String,  _
                    ByVal No As String,  _
                    ByVal Restart As String,  _
                    ByVal Date_period As String) As LanguageRow
            Dim rowLanguageRow As LanguageRow = CType(Me.NewRow,LanguageRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FamilyName, GivenName, user_ID, _11Characters, Address, PhoneEmail, DateOfBirth, Day, Month, Year, PersonalDate, Weigh, Height, Sex, Sex_Data, RiskFactor, Smoker, Diabetic, Cholesterol, FamilyHistory, Remoark, Btn_new, Btn_save, Btn_delete, Btn_savetodoc, Btn_datatranster, Btn_print, Btn_setings, Btn_help, Btn_quit, P2_General, P2_Dataformat, P2_Timefromat, P2_Metricfromat, P2_SetSYS_DIA, P2_JNC7standard, P2_SYS, P2_DIA, P2_mmHg, P2_LanguageSelect, P2_Language_1, P2_Language_2, P2_Language_3, P2_Language_4, P2_Language_5, P2_Language_6, P2_Language_7, P2_Language_8, P2_BackupAllfile, P2_export, P2_Importfile, P2_Import, P2_Cop1, P2_Cop2, P2_Cop3, P2_Cop4, P2_Cop5, P2_Cancel, P2_ok, P2_Normal, P2_Borderline, P2_H1, P2_H2, Msg_P1_Btn_Del, Msg_P1_Btn_quit, Msg_P2_Btn_Import, Msg_P2_Btn_Export, T1_to, T1_View_all_readings, T1_Only_morning_readings, T1_Only_evening_readings, T1_Monthly, T1_Yearly, T1_time_period, T1_from, T1_Compare, T1_Weekly, Btn_graph, Btn_table, Btn_patient, T1_graph, T1_histogram, T1_Correlation, T1_Pie, T1_advancedanalysis, T1_comment, T1_statistic, ST_timeperiodstatistics, ST_viewallstatistics, ST_average, ST_min, ST_max, ST_pulse, ST_Averaging, Gr_Last_20_data, Gr_Next_20_data, age, hh, mm, Msg_St_Btn_Age, MZ1_MemoryZon1, MZ2_MemoryZon1, MZ_SaveTheDataID, Btn_Exit, Msg_Incorrectdatarange, Gr_DeleteOne, Gr_DeleteFrom, TransformAll, Transfrom, Print_all, Printfrom, Btn_Edit, Msg_DataForwardingfailure, Msg_No_USBdeviceisdetected, Msg_P1_Btn_save, Msg_P1_setSYSDIA, Msg_P3Del_Btn_Del, Grid_DATA, Grid_DATE, Grid_TIME, Grid_SYS, Grid_DIA, Grid_PULSE, P3_show_IHB, P3_show_MAP, P3_show_BBP, form_Caption, Grid_BBP, InputError, P2_Language_9, Email, Msg_P1_Selectone, P3_AVGdata, P3_AVGAlldata, PrintDate, P3_show_HSD, Grid_HSD, ProgressBar, AVGofTrans, MSG_NO_Patient, Search, Msg_P3_Btn_Del, Msg_pdf, ID1, None, Deleting, Saving, OutofStorage, NoPatient, NoData, Yes, No, Restart, Date_period}
            rowLanguageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLanguageRow)
            Return rowLanguageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As LanguageRow
            Return CType(Me.Rows.Find(New Object() {ID}),LanguageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LanguageDataTable = CType(MyBase.Clone,LanguageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LanguageDataTable()
        End Function
        
    End Class
    
End Class
