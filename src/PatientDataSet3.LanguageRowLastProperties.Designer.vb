Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3_show_MAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P3_show_MAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P3_show_MAP' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P3_show_MAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3_show_BBP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P3_show_BBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P3_show_BBP' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P3_show_BBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property form_Caption() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.form_CaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'form_Caption' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.form_CaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_BBP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_BBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_BBP' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_BBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InputError() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.InputErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'InputError' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.InputErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2_Language_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P2_Language_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P2_Language_9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P2_Language_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Email' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P1_Selectone() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P1_SelectoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P1_Selectone' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P1_SelectoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3_AVGdata() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P3_AVGdataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P3_AVGdata' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P3_AVGdataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3_AVGAlldata() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P3_AVGAlldataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P3_AVGAlldata' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P3_AVGAlldataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.PrintDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'PrintDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.PrintDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P3_show_HSD() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.P3_show_HSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'P3_show_HSD' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.P3_show_HSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grid_HSD() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Grid_HSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Grid_HSD' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Grid_HSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgressBar() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.ProgressBarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ProgressBar' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.ProgressBarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVGofTrans() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.AVGofTransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'AVGofTrans' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.AVGofTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSG_NO_Patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.MSG_NO_PatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'MSG_NO_Patient' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.MSG_NO_PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Search() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.SearchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Search' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.SearchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_P3_Btn_Del() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_P3_Btn_DelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_P3_Btn_Del' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_P3_Btn_DelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Msg_pdf() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Msg_pdfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Msg_pdf' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Msg_pdfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableLanguage.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyNameNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.FamilyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyNameNull()
            Me(Me.tableLanguage.FamilyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGivenNameNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.GivenNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGivenNameNull()
            Me(Me.tableLanguage.GivenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_IDNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.user_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_IDNull()
            Me(Me.tableLanguage.user_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_11CharactersNull() As Boolean
            Return Me.IsNull(Me.tableLanguage._11CharactersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_11CharactersNull()
            Me(Me.tableLanguage._11CharactersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableLanguage.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneEmailNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.PhoneEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneEmailNull()
            Me(Me.tableLanguage.PhoneEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.DateOfBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOfBirthNull()
            Me(Me.tableLanguage.DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDayNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDayNull()
            Me(Me.tableLanguage.DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tableLanguage.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableLanguage.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetageNull()
            Me(Me.tableLanguage.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonalDateNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.PersonalDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonalDateNull()
            Me(Me.tableLanguage.PersonalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeighNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.WeighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeighNull()
            Me(Me.tableLanguage.WeighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableLanguage.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tableLanguage.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSex_DataNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Sex_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSex_DataNull()
            Me(Me.tableLanguage.Sex_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiskFactorNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.RiskFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiskFactorNull()
            Me(Me.tableLanguage.RiskFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmokerNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.SmokerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmokerNull()
            Me(Me.tableLanguage.SmokerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiabeticNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.DiabeticColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiabeticNull()
            Me(Me.tableLanguage.DiabeticColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.CholesterolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolNull()
            Me(Me.tableLanguage.CholesterolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyHistoryNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.FamilyHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyHistoryNull()
            Me(Me.tableLanguage.FamilyHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemoarkNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.RemoarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemoarkNull()
            Me(Me.tableLanguage.RemoarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_newNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_newColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_newNull()
            Me(Me.tableLanguage.Btn_newColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_saveNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_saveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_saveNull()
            Me(Me.tableLanguage.Btn_saveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_deleteNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_deleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_deleteNull()
            Me(Me.tableLanguage.Btn_deleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_savetodocNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_savetodocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_savetodocNull()
            Me(Me.tableLanguage.Btn_savetodocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_datatransterNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_datatransterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_datatransterNull()
            Me(Me.tableLanguage.Btn_datatransterColumn) = Global.System.Convert.DBNull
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
        Public Function IsBtn_printNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_printColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_printNull()
            Me(Me.tableLanguage.Btn_printColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_setingsNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_setingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_setingsNull()
            Me(Me.tableLanguage.Btn_setingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_helpNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_helpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_helpNull()
            Me(Me.tableLanguage.Btn_helpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_quitNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_quitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_quitNull()
            Me(Me.tableLanguage.Btn_quitColumn) = Global.System.Convert.DBNull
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
        Public Function IsBtn_patientNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_patientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_patientNull()
            Me(Me.tableLanguage.Btn_patientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_graphNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_graphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_graphNull()
            Me(Me.tableLanguage.Btn_graphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtn_tableNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.Btn_tableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtn_tableNull()
            Me(Me.tableLanguage.Btn_tableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_GeneralNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_GeneralColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_GeneralNull()
            Me(Me.tableLanguage.P2_GeneralColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_DataformatNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_DataformatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_DataformatNull()
            Me(Me.tableLanguage.P2_DataformatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_TimefromatNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_TimefromatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_TimefromatNull()
            Me(Me.tableLanguage.P2_TimefromatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2_MetricfromatNull() As Boolean
            Return Me.IsNull(Me.tableLanguage.P2_MetricfromatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2_MetricfromatNull()
            Me(Me.tableLanguage.P2_MetricfromatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
