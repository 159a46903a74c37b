Option Strict Off
Option Explicit On

Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LanguageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLanguageRow() As LanguageRow
            Return CType(Me.NewRow,LanguageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LanguageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LanguageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LanguageRowChangedEvent) Is Nothing) Then
                RaiseEvent LanguageRowChanged(Me, New LanguageRowChangeEvent(CType(e.Row,LanguageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LanguageRowChangingEvent) Is Nothing) Then
                RaiseEvent LanguageRowChanging(Me, New LanguageRowChangeEvent(CType(e.Row,LanguageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LanguageRowDeletedEvent) Is Nothing) Then
                RaiseEvent LanguageRowDeleted(Me, New LanguageRowChangeEvent(CType(e.Row,LanguageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LanguageRowDeletingEvent) Is Nothing) Then
                RaiseEvent LanguageRowDeleting(Me, New LanguageRowChangeEvent(CType(e.Row,LanguageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLanguageRow(ByVal row As LanguageRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PatientDataSet3 = New PatientDataSet3
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LanguageDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''表示一個已類型化的資料列 (DataRow)。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LanguageRow
        Inherits Global.System.Data.DataRow
        
        Private tableLanguage As LanguageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLanguage = CType(Me.Table,LanguageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'ID' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.FamilyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'FamilyName' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.FamilyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GivenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.GivenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'GivenName' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.GivenNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.user_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'user_ID' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.user_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _11Characters() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage._11CharactersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 '11Characters' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage._11CharactersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Address' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.PhoneEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'PhoneEmail' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.PhoneEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOfBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.DateOfBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'DateOfBirth' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.DateOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Day' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.MonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Month' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Year' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.YearColumn) = value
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
        Public Property PersonalDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.PersonalDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'PersonalDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.PersonalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.WeighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Weigh' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.WeighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Height' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Sex' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex_Data() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Sex_DataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Sex_Data' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Sex_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiskFactor() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.RiskFactorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'RiskFactor' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.RiskFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoker() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.SmokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Smoker' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.SmokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diabetic() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.DiabeticColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Diabetic' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.DiabeticColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cholesterol() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.CholesterolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Cholesterol' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.CholesterolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamilyHistory() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.FamilyHistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'FamilyHistory' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.FamilyHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remoark() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.RemoarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Remoark' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.RemoarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_new() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_newColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_new' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_newColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_save() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_saveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_save' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_saveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_delete() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_deleteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_delete' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_deleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_savetodoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_savetodocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_savetodoc' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_savetodocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_datatranster() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_datatransterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_datatranster' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_datatransterColumn) = value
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
        Public Property Btn_print() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_printColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_print' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_printColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_setings() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_setingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_setings' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_setingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_help() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_helpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_help' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_helpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_quit() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_quitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_quit' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_quitColumn) = value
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
        Public Property Btn_patient() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_patientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_patient' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_patientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btn_graph() As String
            Get
                Try 
                    Return CType(Me(Me.tableLanguage.Btn_graphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'Language' 中資料行 'Btn_graph' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableLanguage.Btn_graphColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
