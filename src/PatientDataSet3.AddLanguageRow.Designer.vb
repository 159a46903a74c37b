Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P1_Btn_quitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P1_Btn_quit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P2_Btn_ImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P2_Btn_Import
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P2_Btn_ExportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P2_Btn_Export
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_IncorrectdatarangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_Incorrectdatarange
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
        Public ReadOnly Property Msg_St_Btn_AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_St_Btn_Age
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
        Public Overloads Function AddLanguageRow(ByVal ID As String, ByVal FamilyName As String, ByVal GivenName As String, ByVal user_ID As String, ByVal _11Characters As String, ByVal Address As String, ByVal PhoneEmail As String, ByVal DateOfBirth As String, ByVal Day As String, ByVal Month As String, ByVal Year As String, ByVal age As String, ByVal PersonalDate As String, ByVal Weigh As String, ByVal Height As String, ByVal Sex As String, ByVal Sex_Data As String, ByVal RiskFactor As String, ByVal Smoker As String, ByVal Diabetic As String, ByVal Cholesterol As String, ByVal FamilyHistory As String, ByVal Remoark As String, ByVal Btn_new As String, ByVal Btn_save As String, ByVal Btn_delete As String, ByVal Btn_savetodoc As String, ByVal Btn_datatranster As String, ByVal Btn_Edit As String, ByVal Btn_print As String, ByVal Btn_setings As String, ByVal Btn_help As String, ByVal Btn_quit As String, ByVal Btn_Exit As String, ByVal Btn_patient As String, ByVal Btn_graph As String, ByVal Btn_table As String, ByVal P2_General As String, ByVal P2_Dataformat As String, ByVal P2_Timefromat As String, ByVal P2_Metricfromat As String, ByVal P2_SetSYS_DIA As String, ByVal P2_JNC7standard As String, ByVal P2_SYS As String, ByVal P2_DIA As String, ByVal P2_mmHg As String, ByVal P2_LanguageSelect As String, ByVal P2_Language_1 As String, ByVal P2_Language_2 As String, ByVal P2_Language_3 As String, ByVal P2_Language_4 As String, ByVal P2_Language_5 As String, ByVal P2_Language_6 As String, ByVal P2_Language_7 As String, ByVal P2_Language_8 As String, ByVal P2_BackupAllfile As String, ByVal P2_export As String, ByVal P2_Importfile As String, ByVal P2_Import As String, ByVal P2_Cop1 As String, ByVal P2_Cop2 As String, ByVal P2_Cop3 As String, ByVal P2_Cop4 As String, ByVal P2_Cop5 As String, ByVal P2_Cancel As String, ByVal P2_ok As String, ByVal P2_Normal As String, ByVal P2_Borderline As String, ByVal P2_H1 As String, ByVal P2_H2 As String, ByVal Msg_P1_Btn_Del As String, ByVal Msg_P1_Btn_quit As String, ByVal Msg_P2_Btn_Import As String, ByVal Msg_P2_Btn_Export As String, ByVal Msg_Incorrectdatarange As String, ByVal T1_time_period As String, ByVal T1_from As String, ByVal T1_to As String, ByVal T1_View_all_readings As String, ByVal T1_Only_morning_readings As String, ByVal T1_Only_evening_readings As String, ByVal T1_Compare As String, ByVal T1_Weekly As String, ByVal T1_Monthly As String, ByVal T1_Yearly As String, ByVal T1_graph As String, ByVal T1_histogram As String, ByVal T1_Correlation As String, ByVal T1_Pie As String, ByVal T1_advancedanalysis As String, ByVal T1_comment As String, ByVal T1_statistic As String, ByVal ST_timeperiodstatistics As String, ByVal ST_viewallstatistics As String, ByVal ST_average As String, ByVal ST_min As String, ByVal ST_max As String, ByVal ST_pulse As String, ByVal ST_Averaging As String, ByVal Msg_St_Btn_Age As String, ByVal Gr_Last_20_data As String, ByVal Gr_Next_20_data As String, ByVal Gr_DeleteOne As String, ByVal Gr_DeleteFrom As String, ByVal hh As String, ByVal mm As String, ByVal MZ1_MemoryZon1 As String, ByVal MZ2_MemoryZon1 As String, ByVal MZ_SaveTheDataID As String, ByVal TransformAll As String, ByVal Transfrom As String, ByVal Print_all As String, ByVal Printfrom As String, ByVal Msg_DataForwardingfailure As String, ByVal Msg_No_USBdeviceisdetected As String, ByVal Msg_P1_Btn_save As String, ByVal Msg_P1_setSYSDIA As String, ByVal Msg_P3Del_Btn_Del As String, ByVal Grid_DATA As String, ByVal Grid_DATE As String, ByVal Grid_TIME As String, ByVal Grid_SYS As String, ByVal Grid_DIA As String, ByVal Grid_PULSE As String, ByVal P3_show_IHB As String, ByVal P3_show_MAP As String, ByVal P3_show_BBP As String, ByVal form_Caption As String, ByVal Grid_BBP As String, ByVal InputError As String, ByVal P2_Language_9 As String, ByVal Email As String, ByVal Msg_P1_Selectone As String, ByVal P3_AVGdata As String, ByVal P3_AVGAlldata As String, ByVal PrintDate As String, ByVal P3_show_HSD As String, ByVal Grid_HSD As String, ByVal ProgressBar As String, ByVal AVGofTrans As String, ByVal MSG_NO_Patient As String, ByVal Search As String, ByVal Msg_P3_Btn_Del As String, ByVal Msg_pdf As String) As LanguageRow
            Dim rowLanguageRow As LanguageRow = CType(Me.NewRow,LanguageRow)
            Dim columnValuesArray() As Object = New Object() {ID, FamilyName, GivenName, user_ID, _11Characters, Address, PhoneEmail, DateOfBirth, Day, Month, Year, age, PersonalDate, Weigh, Height, Sex, Sex_Data, RiskFactor, Smoker, Diabetic, Cholesterol, FamilyHistory, Remoark, Btn_new, Btn_save, Btn_delete, Btn_savetodoc, Btn_datatranster, Btn_Edit, Btn_print, Btn_setings, Btn_help, Btn_quit, Btn_Exit, Btn_patient, Btn_graph, Btn_table, P2_General, P2_Dataformat, P2_Timefromat, P2_Metricfromat, P2_SetSYS_DIA, P2_JNC7standard, P2_SYS, P2_DIA, P2_mmHg, P2_LanguageSelect, P2_Language_1, P2_Language_2, P2_Language_3, P2_Language_4, P2_Language_5, P2_Language_6, P2_Language_7, P2_Language_8, P2_BackupAllfile, P2_export, P2_Importfile, P2_Import, P2_Cop1, P2_Cop2, P2_Cop3, P2_Cop4, P2_Cop5, P2_Cancel, P2_ok, P2_Normal, P2_Borderline, P2_H1, P2_H2, Msg_P1_Btn_Del, Msg_P1_Btn_quit, Msg_P2_Btn_Import, Msg_P2_Btn_Export, Msg_Incorrectdatarange, T1_time_period, T1_from, T1_to, T1_View_all_readings, T1_Only_morning_readings, T1_Only_evening_readings, T1_Compare, T1_Weekly, T1_Monthly, T1_Yearly, T1_graph, T1_histogram, T1_Correlation, T1_Pie, T1_advancedanalysis, T1_comment, T1_statistic, ST_timeperiodstatistics, ST_viewallstatistics, ST_average, ST_min, ST_max, ST_pulse, ST_Averaging, Msg_St_Btn_Age, Gr_Last_20_data, Gr_Next_20_data, Gr_DeleteOne, Gr_DeleteFrom, hh, mm, MZ1_MemoryZon1, MZ2_MemoryZon1, MZ_SaveTheDataID, TransformAll, Transfrom, Print_all, Printfrom, Msg_DataForwardingfailure, Msg_No_USBdeviceisdetected, Msg_P1_Btn_save, Msg_P1_setSYSDIA, Msg_P3Del_Btn_Del, Grid_DATA, Grid_DATE, Grid_TIME, Grid_SYS, Grid_DIA, Grid_PULSE, P3_show_IHB, P3_show_MAP, P3_show_BBP, form_Caption, Grid_BBP, InputError, P2_Language_9, Email, Msg_P1_Selectone, P3_AVGdata, P3_AVGAlldata, PrintDate, P3_show_HSD, Grid_HSD, ProgressBar, AVGofTrans, MSG_NO_Patient, Search, Msg_P3_Btn_Del, Msg_pdf}
            rowLanguageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLanguageRow)
            Return rowLanguageRow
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
            Return New LanguageDataTable
        End Function
        
    End Class
    
End Class
