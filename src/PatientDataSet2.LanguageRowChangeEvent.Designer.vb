Partial Public Class PatientDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function IsMsg_St_Btn_AgeNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_St_Btn_AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_St_Btn_AgeNull()
            Me(Me.tableLanguage.Msg_St_Btn_AgeColumn) = Global.System.Convert.DBNull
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
        Public Function IsBtn_ExitNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_ExitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_ExitNull()
            Me(Me.tableLanguage.Btn_ExitColumn) = Global.System.Convert.DBNull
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrint_allNull()
            Me(Me.tableLanguage.Print_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintfromNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.PrintfromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintfromNull()
            Me(Me.tableLanguage.PrintfromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_EditNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_EditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_EditNull()
            Me(Me.tableLanguage.Btn_EditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_DataForwardingfailureNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_DataForwardingfailureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_DataForwardingfailureNull()
            Me(Me.tableLanguage.Msg_DataForwardingfailureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_No_USBdeviceisdetectedNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_No_USBdeviceisdetectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_No_USBdeviceisdetectedNull()
            Me(Me.tableLanguage.Msg_No_USBdeviceisdetectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P1_Btn_saveNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P1_Btn_saveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P1_Btn_saveNull()
            Me(Me.tableLanguage.Msg_P1_Btn_saveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P1_setSYSDIANull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P1_setSYSDIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P1_setSYSDIANull()
            Me(Me.tableLanguage.Msg_P1_setSYSDIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P3Del_Btn_DelNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P3Del_Btn_DelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P3Del_Btn_DelNull()
            Me(Me.tableLanguage.Msg_P3Del_Btn_DelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_DATANull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_DATANull()
            Me(Me.tableLanguage.Grid_DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_DATENull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_DATENull()
            Me(Me.tableLanguage.Grid_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_TIMENull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_TIMENull()
            Me(Me.tableLanguage.Grid_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_SYSNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_SYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_SYSNull()
            Me(Me.tableLanguage.Grid_SYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_DIANull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_DIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_DIANull()
            Me(Me.tableLanguage.Grid_DIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_PULSENull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_PULSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_PULSENull()
            Me(Me.tableLanguage.Grid_PULSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3_show_IHBNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P3_show_IHBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3_show_IHBNull()
            Me(Me.tableLanguage.P3_show_IHBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3_show_MAPNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P3_show_MAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3_show_MAPNull()
            Me(Me.tableLanguage.P3_show_MAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3_show_BBPNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P3_show_BBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3_show_BBPNull()
            Me(Me.tableLanguage.P3_show_BBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isform_CaptionNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.form_CaptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setform_CaptionNull()
            Me(Me.tableLanguage.form_CaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_BBPNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_BBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_BBPNull()
            Me(Me.tableLanguage.Grid_BBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInputErrorNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.InputErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInputErrorNull()
            Me(Me.tableLanguage.InputErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_Language_9Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_Language_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_Language_9Null()
            Me(Me.tableLanguage.P2_Language_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableLanguage.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P1_SelectoneNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P1_SelectoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P1_SelectoneNull()
            Me(Me.tableLanguage.Msg_P1_SelectoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3_AVGdataNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P3_AVGdataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3_AVGdataNull()
            Me(Me.tableLanguage.P3_AVGdataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3_AVGAlldataNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P3_AVGAlldataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3_AVGAlldataNull()
            Me(Me.tableLanguage.P3_AVGAlldataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintDateNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.PrintDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintDateNull()
            Me(Me.tableLanguage.PrintDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP3_show_HSDNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P3_show_HSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP3_show_HSDNull()
            Me(Me.tableLanguage.P3_show_HSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrid_HSDNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Grid_HSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrid_HSDNull()
            Me(Me.tableLanguage.Grid_HSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgressBarNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ProgressBarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgressBarNull()
            Me(Me.tableLanguage.ProgressBarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAVGofTransNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.AVGofTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAVGofTransNull()
            Me(Me.tableLanguage.AVGofTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSG_NO_PatientNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.MSG_NO_PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSG_NO_PatientNull()
            Me(Me.tableLanguage.MSG_NO_PatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSearchNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.SearchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSearchNull()
            Me(Me.tableLanguage.SearchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_P3_Btn_DelNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_P3_Btn_DelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_P3_Btn_DelNull()
            Me(Me.tableLanguage.Msg_P3_Btn_DelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMsg_pdfNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Msg_pdfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMsg_pdfNull()
            Me(Me.tableLanguage.Msg_pdfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1Null() As Boolean
            Return Me.IsNull(Me.tableLanguage.ID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1Null()
            Me(Me.tableLanguage.ID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoneNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.NoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoneNull()
            Me(Me.tableLanguage.NoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletingNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.DeletingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletingNull()
            Me(Me.tableLanguage.DeletingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSavingNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.SavingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSavingNull()
            Me(Me.tableLanguage.SavingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutofStorageNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.OutofStorageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutofStorageNull()
            Me(Me.tableLanguage.OutofStorageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoPatientNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.NoPatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoPatientNull()
            Me(Me.tableLanguage.NoPatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoDataNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.NoDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoDataNull()
            Me(Me.tableLanguage.NoDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYesNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.YesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYesNull()
            Me(Me.tableLanguage.YesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableLanguage.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRestartNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.RestartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRestartNull()
            Me(Me.tableLanguage.RestartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_periodNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Date_periodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_periodNull()
            Me(Me.tableLanguage.Date_periodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LanguageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LanguageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LanguageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LanguageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub LanguageRowChangeEventHandler(ByVal sender As Object, ByVal e As LanguageRowChangeEvent)
    
End Class
