Option Strict Off
Option Explicit On

Partial Public Class PatientDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property check() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.checkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'check' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.checkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IHB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.IHBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'IHB' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.IHBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property map() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBP.mapColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'map' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.mapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBP() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.BBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'BBP' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.BBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.HSDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'HSD' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.HSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YEAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.YEARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'YEAR' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.YEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTH() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.MONTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'MONTH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.MONTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'DAY' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.WEEKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'WEEK' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.WEEKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOVEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBP.MOVEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'BP' 中資料行 'MOVEMENT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableBP.MOVEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableBP.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tableBP.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatient_IDNull() As Boolean
            Return Me.IsNull(Me.tableBP.Patient_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatient_IDNull()
            Me(Me.tableBP.Patient_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableBP.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableBP.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIMENull() As Boolean
            Return Me.IsNull(Me.tableBP.TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIMENull()
            Me(Me.tableBP.TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYSNull() As Boolean
            Return Me.IsNull(Me.tableBP.SYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYSNull()
            Me(Me.tableBP.SYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIANull() As Boolean
            Return Me.IsNull(Me.tableBP.DIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIANull()
            Me(Me.tableBP.DIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPULSENull() As Boolean
            Return Me.IsNull(Me.tableBP.PULSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPULSENull()
            Me(Me.tableBP.PULSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSNull() As Boolean
            Return Me.IsNull(Me.tableBP.PSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSNull()
            Me(Me.tableBP.PSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE1Null() As Boolean
            Return Me.IsNull(Me.tableBP.DATE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE1Null()
            Me(Me.tableBP.DATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscheckNull() As Boolean
            Return Me.IsNull(Me.tableBP.checkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcheckNull()
            Me(Me.tableBP.checkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIHBNull() As Boolean
            Return Me.IsNull(Me.tableBP.IHBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIHBNull()
            Me(Me.tableBP.IHBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmapNull() As Boolean
            Return Me.IsNull(Me.tableBP.mapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmapNull()
            Me(Me.tableBP.mapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBPNull() As Boolean
            Return Me.IsNull(Me.tableBP.BBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBPNull()
            Me(Me.tableBP.BBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSDNull() As Boolean
            Return Me.IsNull(Me.tableBP.HSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSDNull()
            Me(Me.tableBP.HSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYEARNull() As Boolean
            Return Me.IsNull(Me.tableBP.YEARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYEARNull()
            Me(Me.tableBP.YEARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONTHNull() As Boolean
            Return Me.IsNull(Me.tableBP.MONTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONTHNull()
            Me(Me.tableBP.MONTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAYNull() As Boolean
            Return Me.IsNull(Me.tableBP.DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAYNull()
            Me(Me.tableBP.DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEEKNull() As Boolean
            Return Me.IsNull(Me.tableBP.WEEKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEEKNull()
            Me(Me.tableBP.WEEKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOVEMENTNull() As Boolean
            Return Me.IsNull(Me.tableBP.MOVEMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOVEMENTNull()
            Me(Me.tableBP.MOVEMENTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PatientRow
        Inherits Global.System.Data.DataRow
        
        Private tablePatient As PatientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePatient = CType(Me.Table,PatientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePatient.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePatient.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ListUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.ListUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'ListUser' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.ListUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patient_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.Patient_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Patient_ID' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.Patient_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.First_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'First_name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.First_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.Last_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Last_name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.Last_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year_or_birth() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.Year_or_birthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Year or birth' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.Year_or_birthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month_of_birth() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.Month_of_birthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Month of birth' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.Month_of_birthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_of_birth() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.Day_of_birthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Day of birth' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.Day_of_birthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.AddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Addr' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.AddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Ctry_Country() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient._Ctry_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Ctry/Country' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient._Ctry_CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _P_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient._P_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'P-Code' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient._P_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Telephone' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Remark' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weigh() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.WeighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Weigh' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.WeighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Height' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Sex' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoker() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.SmokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Smoker' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.SmokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diabetic() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.DiabeticColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Diabetic' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.DiabeticColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cholesterol() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.CholesterolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Cholesterol' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.CholesterolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyHistory() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.FamilyHistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'FamilyHistory' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.FamilyHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Patient' 中資料行 'Email' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsListUserNull() As Boolean
            Return Me.IsNull(Me.tablePatient.ListUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetListUserNull()
            Me(Me.tablePatient.ListUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatient_IDNull() As Boolean
            Return Me.IsNull(Me.tablePatient.Patient_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatient_IDNull()
            Me(Me.tablePatient.Patient_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_nameNull() As Boolean
            Return Me.IsNull(Me.tablePatient.First_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_nameNull()
            Me(Me.tablePatient.First_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_nameNull() As Boolean
            Return Me.IsNull(Me.tablePatient.Last_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_nameNull()
            Me(Me.tablePatient.Last_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYear_or_birthNull() As Boolean
            Return Me.IsNull(Me.tablePatient.Year_or_birthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYear_or_birthNull()
            Me(Me.tablePatient.Year_or_birthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonth_of_birthNull() As Boolean
            Return Me.IsNull(Me.tablePatient.Month_of_birthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonth_of_birthNull()
            Me(Me.tablePatient.Month_of_birthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_of_birthNull() As Boolean
            Return Me.IsNull(Me.tablePatient.Day_of_birthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_of_birthNull()
            Me(Me.tablePatient.Day_of_birthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddrNull() As Boolean
            Return Me.IsNull(Me.tablePatient.AddrColumn)
        End Function
        
    End Class
    
End Class
