Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LanguageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFamilyName = New Global.System.Data.DataColumn("FamilyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyName)
            Me.columnGivenName = New Global.System.Data.DataColumn("GivenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGivenName)
            Me.columnuser_ID = New Global.System.Data.DataColumn("user_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ID)
            Me.column11Characters = New Global.System.Data.DataColumn("11Characters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11Characters.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11Characters")
            Me.column11Characters.ExtendedProperties.Add("Generator_UserColumnName", "11Characters")
            MyBase.Columns.Add(Me.column11Characters)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPhoneEmail = New Global.System.Data.DataColumn("PhoneEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneEmail)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnDay = New Global.System.Data.DataColumn("Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnPersonalDate = New Global.System.Data.DataColumn("PersonalDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonalDate)
            Me.columnWeigh = New Global.System.Data.DataColumn("Weigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeigh)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnSex_Data = New Global.System.Data.DataColumn("Sex_Data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex_Data)
            Me.columnRiskFactor = New Global.System.Data.DataColumn("RiskFactor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskFactor)
            Me.columnSmoker = New Global.System.Data.DataColumn("Smoker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoker)
            Me.columnDiabetic = New Global.System.Data.DataColumn("Diabetic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiabetic)
            Me.columnCholesterol = New Global.System.Data.DataColumn("Cholesterol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCholesterol)
            Me.columnFamilyHistory = New Global.System.Data.DataColumn("FamilyHistory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyHistory)
            Me.columnRemoark = New Global.System.Data.DataColumn("Remoark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoark)
            Me.columnBtn_new = New Global.System.Data.DataColumn("Btn_new", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_new)
            Me.columnBtn_save = New Global.System.Data.DataColumn("Btn_save", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_save)
            Me.columnBtn_delete = New Global.System.Data.DataColumn("Btn_delete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_delete)
            Me.columnBtn_savetodoc = New Global.System.Data.DataColumn("Btn_savetodoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_savetodoc)
            Me.columnBtn_datatranster = New Global.System.Data.DataColumn("Btn_datatranster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_datatranster)
            Me.columnBtn_Edit = New Global.System.Data.DataColumn("Btn_Edit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_Edit)
            Me.columnBtn_print = New Global.System.Data.DataColumn("Btn_print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_print)
            Me.columnBtn_setings = New Global.System.Data.DataColumn("Btn_setings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_setings)
            Me.columnBtn_help = New Global.System.Data.DataColumn("Btn_help", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_help)
            Me.columnBtn_quit = New Global.System.Data.DataColumn("Btn_quit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_quit)
            Me.columnBtn_Exit = New Global.System.Data.DataColumn("Btn_Exit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_Exit)
            Me.columnBtn_patient = New Global.System.Data.DataColumn("Btn_patient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_patient)
            Me.columnBtn_graph = New Global.System.Data.DataColumn("Btn_graph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_graph)
            Me.columnBtn_table = New Global.System.Data.DataColumn("Btn_table", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtn_table)
            Me.columnP2_General = New Global.System.Data.DataColumn("P2_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_General)
            Me.columnP2_Dataformat = New Global.System.Data.DataColumn("P2_Dataformat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Dataformat)
            Me.columnP2_Timefromat = New Global.System.Data.DataColumn("P2_Timefromat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Timefromat)
            Me.columnP2_Metricfromat = New Global.System.Data.DataColumn("P2_Metricfromat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Metricfromat)
            Me.columnP2_SetSYS_DIA = New Global.System.Data.DataColumn("P2_SetSYS_DIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_SetSYS_DIA)
            Me.columnP2_JNC7standard = New Global.System.Data.DataColumn("P2_JNC7standard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_JNC7standard)
            Me.columnP2_SYS = New Global.System.Data.DataColumn("P2_SYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_SYS)
            Me.columnP2_DIA = New Global.System.Data.DataColumn("P2_DIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_DIA)
            Me.columnP2_mmHg = New Global.System.Data.DataColumn("P2_mmHg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_mmHg)
            Me.columnP2_LanguageSelect = New Global.System.Data.DataColumn("P2_LanguageSelect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_LanguageSelect)
            Me.columnP2_Language_1 = New Global.System.Data.DataColumn("P2_Language_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_1)
            Me.columnP2_Language_2 = New Global.System.Data.DataColumn("P2_Language_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_2)
            Me.columnP2_Language_3 = New Global.System.Data.DataColumn("P2_Language_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_3)
            Me.columnP2_Language_4 = New Global.System.Data.DataColumn("P2_Language_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_4)
            Me.columnP2_Language_5 = New Global.System.Data.DataColumn("P2_Language_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_5)
            Me.columnP2_Language_6 = New Global.System.Data.DataColumn("P2_Language_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_6)
            Me.columnP2_Language_7 = New Global.System.Data.DataColumn("P2_Language_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_7)
            Me.columnP2_Language_8 = New Global.System.Data.DataColumn("P2_Language_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_8)
            Me.columnP2_BackupAllfile = New Global.System.Data.DataColumn("P2_BackupAllfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_BackupAllfile)
            Me.columnP2_export = New Global.System.Data.DataColumn("P2_export", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_export)
            Me.columnP2_Importfile = New Global.System.Data.DataColumn("P2_Importfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Importfile)
            Me.columnP2_Import = New Global.System.Data.DataColumn("P2_Import", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Import)
            Me.columnP2_Cop1 = New Global.System.Data.DataColumn("P2_Cop1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Cop1)
            Me.columnP2_Cop2 = New Global.System.Data.DataColumn("P2_Cop2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Cop2)
            Me.columnP2_Cop3 = New Global.System.Data.DataColumn("P2_Cop3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Cop3)
            Me.columnP2_Cop4 = New Global.System.Data.DataColumn("P2_Cop4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Cop4)
            Me.columnP2_Cop5 = New Global.System.Data.DataColumn("P2_Cop5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Cop5)
            Me.columnP2_Cancel = New Global.System.Data.DataColumn("P2_Cancel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Cancel)
            Me.columnP2_ok = New Global.System.Data.DataColumn("P2_ok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_ok)
            Me.columnP2_Normal = New Global.System.Data.DataColumn("P2_Normal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Normal)
            Me.columnP2_Borderline = New Global.System.Data.DataColumn("P2_Borderline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Borderline)
            Me.columnP2_H1 = New Global.System.Data.DataColumn("P2_H1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_H1)
            Me.columnP2_H2 = New Global.System.Data.DataColumn("P2_H2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_H2)
            Me.columnMsg_P1_Btn_Del = New Global.System.Data.DataColumn("Msg_P1_Btn_Del", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P1_Btn_Del)
            Me.columnMsg_P1_Btn_quit = New Global.System.Data.DataColumn("Msg_P1_Btn_quit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P1_Btn_quit)
            Me.columnMsg_P2_Btn_Import = New Global.System.Data.DataColumn("Msg_P2_Btn_Import", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P2_Btn_Import)
            Me.columnMsg_P2_Btn_Export = New Global.System.Data.DataColumn("Msg_P2_Btn_Export", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P2_Btn_Export)
            Me.columnMsg_Incorrectdatarange = New Global.System.Data.DataColumn("Msg_Incorrectdatarange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_Incorrectdatarange)
            Me.columnT1_time_period = New Global.System.Data.DataColumn("T1_time period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_time_period)
            Me.columnT1_from = New Global.System.Data.DataColumn("T1_from", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_from)
            Me.columnT1_to = New Global.System.Data.DataColumn("T1_to", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_to)
            Me.columnT1_View_all_readings = New Global.System.Data.DataColumn("T1_View all readings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_View_all_readings)
            Me.columnT1_Only_morning_readings = New Global.System.Data.DataColumn("T1_Only morning readings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Only_morning_readings)
            Me.columnT1_Only_evening_readings = New Global.System.Data.DataColumn("T1_Only evening readings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Only_evening_readings)
            Me.columnT1_Compare = New Global.System.Data.DataColumn("T1_Compare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Compare)
            Me.columnT1_Weekly = New Global.System.Data.DataColumn("T1_Weekly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Weekly)
            Me.columnT1_Monthly = New Global.System.Data.DataColumn("T1_Monthly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Monthly)
            Me.columnT1_Yearly = New Global.System.Data.DataColumn("T1_Yearly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Yearly)
            Me.columnT1_graph = New Global.System.Data.DataColumn("T1_graph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_graph)
            Me.columnT1_histogram = New Global.System.Data.DataColumn("T1_histogram", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_histogram)
            Me.columnT1_Correlation = New Global.System.Data.DataColumn("T1_Correlation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Correlation)
            Me.columnT1_Pie = New Global.System.Data.DataColumn("T1_Pie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_Pie)
            Me.columnT1_advancedanalysis = New Global.System.Data.DataColumn("T1_advancedanalysis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_advancedanalysis)
            Me.columnT1_comment = New Global.System.Data.DataColumn("T1_comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_comment)
            Me.columnT1_statistic = New Global.System.Data.DataColumn("T1_statistic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1_statistic)
            Me.columnST_timeperiodstatistics = New Global.System.Data.DataColumn("ST_timeperiodstatistics", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_timeperiodstatistics)
            Me.columnST_viewallstatistics = New Global.System.Data.DataColumn("ST_viewallstatistics", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_viewallstatistics)
            Me.columnST_average = New Global.System.Data.DataColumn("ST_average", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_average)
            Me.columnST_min = New Global.System.Data.DataColumn("ST_min", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_min)
            Me.columnST_max = New Global.System.Data.DataColumn("ST_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_max)
            Me.columnST_pulse = New Global.System.Data.DataColumn("ST_pulse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_pulse)
            Me.columnST_Averaging = New Global.System.Data.DataColumn("ST_Averaging", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_Averaging)
            Me.columnMsg_St_Btn_Age = New Global.System.Data.DataColumn("Msg_St_Btn_Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_St_Btn_Age)
            Me.columnGr_Last_20_data = New Global.System.Data.DataColumn("Gr_Last 20 data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGr_Last_20_data)
            Me.columnGr_Next_20_data = New Global.System.Data.DataColumn("Gr_Next 20 data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGr_Next_20_data)
            Me.columnGr_DeleteOne = New Global.System.Data.DataColumn("Gr_DeleteOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGr_DeleteOne)
            Me.columnGr_DeleteFrom = New Global.System.Data.DataColumn("Gr_DeleteFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGr_DeleteFrom)
            Me.columnhh = New Global.System.Data.DataColumn("hh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhh)
            Me.columnmm = New Global.System.Data.DataColumn("mm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmm)
            Me.columnMZ1_MemoryZon1 = New Global.System.Data.DataColumn("MZ1_MemoryZon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMZ1_MemoryZon1)
            Me.columnMZ2_MemoryZon1 = New Global.System.Data.DataColumn("MZ2_MemoryZon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMZ2_MemoryZon1)
            Me.columnMZ_SaveTheDataID = New Global.System.Data.DataColumn("MZ_SaveTheDataID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMZ_SaveTheDataID)
            Me.columnTransformAll = New Global.System.Data.DataColumn("TransformAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransformAll)
            Me.columnTransfrom = New Global.System.Data.DataColumn("Transfrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransfrom)
            Me.columnPrint_all = New Global.System.Data.DataColumn("Print all", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrint_all)
            Me.columnPrintfrom = New Global.System.Data.DataColumn("Printfrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintfrom)
            Me.columnMsg_DataForwardingfailure = New Global.System.Data.DataColumn("Msg_DataForwardingfailure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_DataForwardingfailure)
            Me.columnMsg_No_USBdeviceisdetected = New Global.System.Data.DataColumn("Msg_No USBdeviceisdetected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_No_USBdeviceisdetected)
            Me.columnMsg_P1_Btn_save = New Global.System.Data.DataColumn("Msg_P1_Btn_save", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P1_Btn_save)
            Me.columnMsg_P1_setSYSDIA = New Global.System.Data.DataColumn("Msg_P1_setSYSDIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P1_setSYSDIA)
            Me.columnMsg_P3Del_Btn_Del = New Global.System.Data.DataColumn("Msg_P3Del_Btn_Del", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P3Del_Btn_Del)
            Me.columnGrid_DATA = New Global.System.Data.DataColumn("Grid_DATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_DATA)
            Me.columnGrid_DATE = New Global.System.Data.DataColumn("Grid_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_DATE)
            Me.columnGrid_TIME = New Global.System.Data.DataColumn("Grid_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_TIME)
            Me.columnGrid_SYS = New Global.System.Data.DataColumn("Grid_SYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_SYS)
            Me.columnGrid_DIA = New Global.System.Data.DataColumn("Grid_DIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_DIA)
            Me.columnGrid_PULSE = New Global.System.Data.DataColumn("Grid_PULSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_PULSE)
            Me.columnP3_show_IHB = New Global.System.Data.DataColumn("P3_show_IHB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_show_IHB)
            Me.columnP3_show_MAP = New Global.System.Data.DataColumn("P3_show_MAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_show_MAP)
            Me.columnP3_show_BBP = New Global.System.Data.DataColumn("P3_show_BBP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_show_BBP)
            Me.columnform_Caption = New Global.System.Data.DataColumn("form_Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnform_Caption)
            Me.columnGrid_BBP = New Global.System.Data.DataColumn("Grid_BBP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_BBP)
            Me.columnInputError = New Global.System.Data.DataColumn("InputError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputError)
            Me.columnP2_Language_9 = New Global.System.Data.DataColumn("P2_Language_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Language_9)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnMsg_P1_Selectone = New Global.System.Data.DataColumn("Msg_P1_Selectone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P1_Selectone)
            Me.columnP3_AVGdata = New Global.System.Data.DataColumn("P3_AVGdata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_AVGdata)
            Me.columnP3_AVGAlldata = New Global.System.Data.DataColumn("P3_AVGAlldata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_AVGAlldata)
            Me.columnPrintDate = New Global.System.Data.DataColumn("PrintDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintDate)
            Me.columnP3_show_HSD = New Global.System.Data.DataColumn("P3_show_HSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_show_HSD)
            Me.columnGrid_HSD = New Global.System.Data.DataColumn("Grid_HSD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrid_HSD)
            Me.columnProgressBar = New Global.System.Data.DataColumn("ProgressBar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressBar)
            Me.columnAVGofTrans = New Global.System.Data.DataColumn("AVGofTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVGofTrans)
            Me.columnMSG_NO_Patient = New Global.System.Data.DataColumn("MSG_NO_Patient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSG_NO_Patient)
            Me.columnSearch = New Global.System.Data.DataColumn("Search", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch)
            Me.columnMsg_P3_Btn_Del = New Global.System.Data.DataColumn("Msg_P3_Btn_Del", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_P3_Btn_Del)
            Me.columnMsg_pdf = New Global.System.Data.DataColumn("Msg_pdf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_pdf)
            Me.columnID.MaxLength = 536870910
            Me.columnFamilyName.MaxLength = 536870910
            Me.columnGivenName.MaxLength = 536870910
            Me.columnuser_ID.MaxLength = 536870910
            Me.column11Characters.MaxLength = 536870910
            Me.columnAddress.MaxLength = 536870910
            Me.columnPhoneEmail.MaxLength = 536870910
            Me.columnDateOfBirth.MaxLength = 536870910
            Me.columnDay.MaxLength = 536870910
            Me.columnMonth.MaxLength = 536870910
            Me.columnYear.MaxLength = 536870910
            Me.columnage.MaxLength = 536870910
            Me.columnPersonalDate.MaxLength = 536870910
            Me.columnWeigh.MaxLength = 536870910
            Me.columnHeight.MaxLength = 536870910
            Me.columnSex.MaxLength = 536870910
            Me.columnSex_Data.MaxLength = 536870910
            Me.columnRiskFactor.MaxLength = 536870910
            Me.columnSmoker.MaxLength = 536870910
            Me.columnDiabetic.MaxLength = 536870910
            Me.columnCholesterol.MaxLength = 536870910
            Me.columnFamilyHistory.MaxLength = 536870910
            Me.columnRemoark.MaxLength = 536870910
            Me.columnBtn_new.MaxLength = 536870910
            Me.columnBtn_save.MaxLength = 536870910
            Me.columnBtn_delete.MaxLength = 536870910
            Me.columnBtn_savetodoc.MaxLength = 536870910
            Me.columnBtn_datatranster.MaxLength = 536870910
            Me.columnBtn_Edit.MaxLength = 536870910
            Me.columnBtn_print.MaxLength = 536870910
            Me.columnBtn_setings.MaxLength = 536870910
            Me.columnBtn_help.MaxLength = 536870910
            Me.columnBtn_quit.MaxLength = 536870910
            Me.columnBtn_Exit.MaxLength = 536870910
            Me.columnBtn_patient.MaxLength = 536870910
            Me.columnBtn_graph.MaxLength = 536870910
            Me.columnBtn_table.MaxLength = 536870910
            Me.columnP2_General.MaxLength = 536870910
            Me.columnP2_Dataformat.MaxLength = 536870910
            Me.columnP2_Timefromat.MaxLength = 536870910
            Me.columnP2_Metricfromat.MaxLength = 536870910
            Me.columnP2_SetSYS_DIA.MaxLength = 536870910
            Me.columnP2_JNC7standard.MaxLength = 536870910
            Me.columnP2_SYS.MaxLength = 536870910
            Me.columnP2_DIA.MaxLength = 536870910
            Me.columnP2_mmHg.MaxLength = 536870910
            Me.columnP2_LanguageSelect.MaxLength = 536870910
            Me.columnP2_Language_1.MaxLength = 536870910
            Me.columnP2_Language_2.MaxLength = 536870910
            Me.columnP2_Language_3.MaxLength = 536870910
            Me.columnP2_Language_4.MaxLength = 536870910
            Me.columnP2_Language_5.MaxLength = 536870910
            Me.columnP2_Language_6.MaxLength = 536870910
            Me.columnP2_Language_7.MaxLength = 536870910
            Me.columnP2_Language_8.MaxLength = 536870910
            Me.columnP2_BackupAllfile.MaxLength = 536870910
            Me.columnP2_export.MaxLength = 536870910
            Me.columnP2_Importfile.MaxLength = 536870910
            Me.columnP2_Import.MaxLength = 536870910
            Me.columnP2_Cop1.MaxLength = 536870910
            Me.columnP2_Cop2.MaxLength = 536870910
            Me.columnP2_Cop3.MaxLength = 536870910
            Me.columnP2_Cop4.MaxLength = 536870910
            Me.columnP2_Cop5.MaxLength = 536870910
            Me.columnP2_Cancel.MaxLength = 536870910
            Me.columnP2_ok.MaxLength = 536870910
            Me.columnP2_Normal.MaxLength = 536870910
            Me.columnP2_Borderline.MaxLength = 536870910
            Me.columnP2_H1.MaxLength = 536870910
            Me.columnP2_H2.MaxLength = 536870910
            Me.columnMsg_P1_Btn_Del.MaxLength = 536870910
            Me.columnMsg_P1_Btn_quit.MaxLength = 536870910
            Me.columnMsg_P2_Btn_Import.MaxLength = 536870910
            Me.columnMsg_P2_Btn_Export.MaxLength = 536870910
            Me.columnMsg_Incorrectdatarange.MaxLength = 536870910
            Me.columnT1_time_period.MaxLength = 536870910
            Me.columnT1_from.MaxLength = 536870910
            Me.columnT1_to.MaxLength = 536870910
            Me.columnT1_View_all_readings.MaxLength = 536870910
            Me.columnT1_Only_morning_readings.MaxLength = 536870910
            Me.columnT1_Only_evening_readings.MaxLength = 536870910
            Me.columnT1_Compare.MaxLength = 536870910
            Me.columnT1_Weekly.MaxLength = 536870910
            Me.columnT1_Monthly.MaxLength = 536870910
            Me.columnT1_Yearly.MaxLength = 536870910
            Me.columnT1_graph.MaxLength = 536870910
            Me.columnT1_histogram.MaxLength = 536870910
            Me.columnT1_Correlation.MaxLength = 536870910
            Me.columnT1_Pie.MaxLength = 536870910
            Me.columnT1_advancedanalysis.MaxLength = 536870910
            Me.columnT1_comment.MaxLength = 536870910
            Me.columnT1_statistic.MaxLength = 536870910
            Me.columnST_timeperiodstatistics.MaxLength = 536870910
            Me.columnST_viewallstatistics.MaxLength = 536870910
            Me.columnST_average.MaxLength = 536870910
            Me.columnST_min.MaxLength = 536870910
            Me.columnST_max.MaxLength = 536870910
            Me.columnST_pulse.MaxLength = 536870910
            Me.columnST_Averaging.MaxLength = 536870910
            Me.columnMsg_St_Btn_Age.MaxLength = 536870910
            Me.columnGr_Last_20_data.MaxLength = 536870910
            Me.columnGr_Next_20_data.MaxLength = 536870910
            Me.columnGr_DeleteOne.MaxLength = 536870910
            Me.columnGr_DeleteFrom.MaxLength = 536870910
            Me.columnhh.MaxLength = 536870910
            Me.columnmm.MaxLength = 536870910
            Me.columnMZ1_MemoryZon1.MaxLength = 536870910
            Me.columnMZ2_MemoryZon1.MaxLength = 536870910
            Me.columnMZ_SaveTheDataID.MaxLength = 536870910
            Me.columnTransformAll.MaxLength = 536870910
            Me.columnTransfrom.MaxLength = 536870910
            Me.columnPrint_all.MaxLength = 536870910
            Me.columnPrintfrom.MaxLength = 536870910
            Me.columnMsg_DataForwardingfailure.MaxLength = 536870910
            Me.columnMsg_No_USBdeviceisdetected.MaxLength = 536870910
            Me.columnMsg_P1_Btn_save.MaxLength = 536870910
            Me.columnMsg_P1_setSYSDIA.MaxLength = 536870910
            Me.columnMsg_P3Del_Btn_Del.MaxLength = 536870910
            Me.columnGrid_DATA.MaxLength = 536870910
            Me.columnGrid_DATE.MaxLength = 536870910
            Me.columnGrid_TIME.MaxLength = 536870910
            Me.columnGrid_SYS.MaxLength = 536870910
            Me.columnGrid_DIA.MaxLength = 536870910
            Me.columnGrid_PULSE.MaxLength = 536870910
            Me.columnP3_show_IHB.MaxLength = 536870910
            Me.columnP3_show_MAP.MaxLength = 536870910
            Me.columnP3_show_BBP.MaxLength = 536870910
            Me.columnform_Caption.MaxLength = 536870910
            Me.columnGrid_BBP.MaxLength = 536870910
            Me.columnInputError.MaxLength = 536870910
            Me.columnP2_Language_9.MaxLength = 536870910
            Me.columnEmail.MaxLength = 536870910
            Me.columnMsg_P1_Selectone.MaxLength = 536870910
            Me.columnP3_AVGdata.MaxLength = 536870910
            Me.columnP3_AVGAlldata.MaxLength = 536870910
            Me.columnPrintDate.MaxLength = 536870910
            Me.columnP3_show_HSD.MaxLength = 536870910
            Me.columnGrid_HSD.MaxLength = 536870910
            Me.columnProgressBar.MaxLength = 536870910
            Me.columnAVGofTrans.MaxLength = 536870910
            Me.columnMSG_NO_Patient.MaxLength = 536870910
            Me.columnSearch.MaxLength = 536870910
            Me.columnMsg_P3_Btn_Del.MaxLength = 536870910
            Me.columnMsg_pdf.MaxLength = 536870910
        End Sub
        
    End Class
    
End Class
