'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PatientDataSet3"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PatientDataSet3
    Inherits Global.System.Data.DataSet
    
    Private tableLanguage As LanguageDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Language")) Is Nothing) Then
                MyBase.Tables.Add(New LanguageDataTable(ds.Tables("Language")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Language() As LanguageDataTable
        Get
            Return Me.tableLanguage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PatientDataSet3 = CType(MyBase.Clone,PatientDataSet3)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Language")) Is Nothing) Then
                MyBase.Tables.Add(New LanguageDataTable(ds.Tables("Language")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLanguage = CType(MyBase.Tables("Language"),LanguageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLanguage) Is Nothing) Then
                Me.tableLanguage.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PatientDataSet3"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PatientDataSet3.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLanguage = New LanguageDataTable()
        MyBase.Tables.Add(Me.tableLanguage)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLanguage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PatientDataSet3 = New PatientDataSet3()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LanguageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFamilyName As Global.System.Data.DataColumn
        
        Private columnGivenName As Global.System.Data.DataColumn
        
        Private columnuser_ID As Global.System.Data.DataColumn
        
        Private column11Characters As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPhoneEmail As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnDay As Global.System.Data.DataColumn
        
        Private columnMonth As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnPersonalDate As Global.System.Data.DataColumn
        
        Private columnWeigh As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnSex_Data As Global.System.Data.DataColumn
        
        Private columnRiskFactor As Global.System.Data.DataColumn
        
        Private columnSmoker As Global.System.Data.DataColumn
        
        Private columnDiabetic As Global.System.Data.DataColumn
        
        Private columnCholesterol As Global.System.Data.DataColumn
        
        Private columnFamilyHistory As Global.System.Data.DataColumn
        
        Private columnRemoark As Global.System.Data.DataColumn
        
        Private columnBtn_new As Global.System.Data.DataColumn
        
        Private columnBtn_save As Global.System.Data.DataColumn
        
        Private columnBtn_delete As Global.System.Data.DataColumn
        
        Private columnBtn_savetodoc As Global.System.Data.DataColumn
        
        Private columnBtn_datatranster As Global.System.Data.DataColumn
        
        Private columnBtn_Edit As Global.System.Data.DataColumn
        
        Private columnBtn_print As Global.System.Data.DataColumn
        
        Private columnBtn_setings As Global.System.Data.DataColumn
        
        Private columnBtn_help As Global.System.Data.DataColumn
        
        Private columnBtn_quit As Global.System.Data.DataColumn
        
        Private columnBtn_Exit As Global.System.Data.DataColumn
        
        Private columnBtn_patient As Global.System.Data.DataColumn
        
        Private columnBtn_graph As Global.System.Data.DataColumn
        
        Private columnBtn_table As Global.System.Data.DataColumn
        
        Private columnP2_General As Global.System.Data.DataColumn
        
        Private columnP2_Dataformat As Global.System.Data.DataColumn
        
        Private columnP2_Timefromat As Global.System.Data.DataColumn
        
        Private columnP2_Metricfromat As Global.System.Data.DataColumn
        
        Private columnP2_SetSYS_DIA As Global.System.Data.DataColumn
        
        Private columnP2_JNC7standard As Global.System.Data.DataColumn
        
        Private columnP2_SYS As Global.System.Data.DataColumn
        
        Private columnP2_DIA As Global.System.Data.DataColumn
        
        Private columnP2_mmHg As Global.System.Data.DataColumn
        
        Private columnP2_LanguageSelect As Global.System.Data.DataColumn
        
        Private columnP2_Language_1 As Global.System.Data.DataColumn
        
        Private columnP2_Language_2 As Global.System.Data.DataColumn
        
        Private columnP2_Language_3 As Global.System.Data.DataColumn
        
        Private columnP2_Language_4 As Global.System.Data.DataColumn
        
        Private columnP2_Language_5 As Global.System.Data.DataColumn
        
        Private columnP2_Language_6 As Global.System.Data.DataColumn
        
        Private columnP2_Language_7 As Global.System.Data.DataColumn
        
        Private columnP2_Language_8 As Global.System.Data.DataColumn
        
        Private columnP2_BackupAllfile As Global.System.Data.DataColumn
        
        Private columnP2_export As Global.System.Data.DataColumn
        
        Private columnP2_Importfile As Global.System.Data.DataColumn
        
        Private columnP2_Import As Global.System.Data.DataColumn
        
        Private columnP2_Cop1 As Global.System.Data.DataColumn
        
        Private columnP2_Cop2 As Global.System.Data.DataColumn
        
        Private columnP2_Cop3 As Global.System.Data.DataColumn
        
        Private columnP2_Cop4 As Global.System.Data.DataColumn
        
        Private columnP2_Cop5 As Global.System.Data.DataColumn
        
        Private columnP2_Cancel As Global.System.Data.DataColumn
        
        Private columnP2_ok As Global.System.Data.DataColumn
        
        Private columnP2_Normal As Global.System.Data.DataColumn
        
        Private columnP2_Borderline As Global.System.Data.DataColumn
        
        Private columnP2_H1 As Global.System.Data.DataColumn
        
        Private columnP2_H2 As Global.System.Data.DataColumn
        
        Private columnMsg_P1_Btn_Del As Global.System.Data.DataColumn
        
        Private columnMsg_P1_Btn_quit As Global.System.Data.DataColumn
        
        Private columnMsg_P2_Btn_Import As Global.System.Data.DataColumn
        
        Private columnMsg_P2_Btn_Export As Global.System.Data.DataColumn
        
        Private columnMsg_Incorrectdatarange As Global.System.Data.DataColumn
        
        Private columnT1_time_period As Global.System.Data.DataColumn
        
        Private columnT1_from As Global.System.Data.DataColumn
        
        Private columnT1_to As Global.System.Data.DataColumn
        
        Private columnT1_View_all_readings As Global.System.Data.DataColumn
        
        Private columnT1_Only_morning_readings As Global.System.Data.DataColumn
        
        Private columnT1_Only_evening_readings As Global.System.Data.DataColumn
        
        Private columnT1_Compare As Global.System.Data.DataColumn
        
        Private columnT1_Weekly As Global.System.Data.DataColumn
        
        Private columnT1_Monthly As Global.System.Data.DataColumn
        
        Private columnT1_Yearly As Global.System.Data.DataColumn
        
        Private columnT1_graph As Global.System.Data.DataColumn
        
        Private columnT1_histogram As Global.System.Data.DataColumn
        
        Private columnT1_Correlation As Global.System.Data.DataColumn
        
        Private columnT1_Pie As Global.System.Data.DataColumn
        
        Private columnT1_advancedanalysis As Global.System.Data.DataColumn
        
        Private columnT1_comment As Global.System.Data.DataColumn
        
        Private columnT1_statistic As Global.System.Data.DataColumn
        
        Private columnST_timeperiodstatistics As Global.System.Data.DataColumn
        
        Private columnST_viewallstatistics As Global.System.Data.DataColumn
        
        Private columnST_average As Global.System.Data.DataColumn
        
        Private columnST_min As Global.System.Data.DataColumn
        
        Private columnST_max As Global.System.Data.DataColumn
        
        Private columnST_pulse As Global.System.Data.DataColumn
        
        Private columnST_Averaging As Global.System.Data.DataColumn
        
        Private columnMsg_St_Btn_Age As Global.System.Data.DataColumn
        
        Private columnGr_Last_20_data As Global.System.Data.DataColumn
        
        Private columnGr_Next_20_data As Global.System.Data.DataColumn
        
        Private columnGr_DeleteOne As Global.System.Data.DataColumn
        
        Private columnGr_DeleteFrom As Global.System.Data.DataColumn
        
        Private columnhh As Global.System.Data.DataColumn
        
        Private columnmm As Global.System.Data.DataColumn
        
        Private columnMZ1_MemoryZon1 As Global.System.Data.DataColumn
        
        Private columnMZ2_MemoryZon1 As Global.System.Data.DataColumn
        
        Private columnMZ_SaveTheDataID As Global.System.Data.DataColumn
        
        Private columnTransformAll As Global.System.Data.DataColumn
        
        Private columnTransfrom As Global.System.Data.DataColumn
        
        Private columnPrint_all As Global.System.Data.DataColumn
        
        Private columnPrintfrom As Global.System.Data.DataColumn
        
        Private columnMsg_DataForwardingfailure As Global.System.Data.DataColumn
        
        Private columnMsg_No_USBdeviceisdetected As Global.System.Data.DataColumn
        
        Private columnMsg_P1_Btn_save As Global.System.Data.DataColumn
        
        Private columnMsg_P1_setSYSDIA As Global.System.Data.DataColumn
        
        Private columnMsg_P3Del_Btn_Del As Global.System.Data.DataColumn
        
        Private columnGrid_DATA As Global.System.Data.DataColumn
        
        Private columnGrid_DATE As Global.System.Data.DataColumn
        
        Private columnGrid_TIME As Global.System.Data.DataColumn
        
        Private columnGrid_SYS As Global.System.Data.DataColumn
        
        Private columnGrid_DIA As Global.System.Data.DataColumn
        
        Private columnGrid_PULSE As Global.System.Data.DataColumn
        
        Private columnP3_show_IHB As Global.System.Data.DataColumn
        
        Private columnP3_show_MAP As Global.System.Data.DataColumn
        
        Private columnP3_show_BBP As Global.System.Data.DataColumn
        
        Private columnform_Caption As Global.System.Data.DataColumn
        
        Private columnGrid_BBP As Global.System.Data.DataColumn
        
        Private columnInputError As Global.System.Data.DataColumn
        
        Private columnP2_Language_9 As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnMsg_P1_Selectone As Global.System.Data.DataColumn
        
        Private columnP3_AVGdata As Global.System.Data.DataColumn
        
        Private columnP3_AVGAlldata As Global.System.Data.DataColumn
        
        Private columnPrintDate As Global.System.Data.DataColumn
        
        Private columnP3_show_HSD As Global.System.Data.DataColumn
        
        Private columnGrid_HSD As Global.System.Data.DataColumn
        
        Private columnProgressBar As Global.System.Data.DataColumn
        
        Private columnAVGofTrans As Global.System.Data.DataColumn
        
        Private columnMSG_NO_Patient As Global.System.Data.DataColumn
        
        Private columnSearch As Global.System.Data.DataColumn
        
        Private columnMsg_P3_Btn_Del As Global.System.Data.DataColumn
        
        Private columnMsg_pdf As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Language"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GivenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGivenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property user_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _11CharactersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column11Characters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sex_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiskFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmokerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiabeticColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiabetic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilyHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemoarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemoark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_newColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_new
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_saveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_save
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_deleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_delete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_savetodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_savetodoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_datatransterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_datatranster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_EditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_Edit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_printColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_print
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_setingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_setings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_helpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_help
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_quitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_quit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_ExitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_Exit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Btn_patientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtn_patient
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
        Public ReadOnly Property P2_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_General
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_DataformatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Dataformat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_TimefromatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Timefromat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_MetricfromatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Metricfromat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_SetSYS_DIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_SetSYS_DIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_JNC7standardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_JNC7standard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_SYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_SYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_DIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_DIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_mmHgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_mmHg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_LanguageSelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_LanguageSelect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Language_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Language_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_BackupAllfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_BackupAllfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_exportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_export
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_ImportfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Importfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_ImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Import
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Cop1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Cop1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Cop2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Cop2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Cop3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Cop3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Cop4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Cop4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_Cop5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Cop5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_CancelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Cancel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_okColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_ok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_NormalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Normal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_BorderlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Borderline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_H1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_H1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2_H2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_H2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Msg_P1_Btn_DelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_P1_Btn_Del
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LanguageRowChanging As LanguageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LanguageRowChanged As LanguageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LanguageRowDeleting As LanguageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event LanguageRowDeleted As LanguageRowChangeEventHandler
        
    End Class
    
End Class
