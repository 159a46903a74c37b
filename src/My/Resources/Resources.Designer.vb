Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("galdavio.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _291C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("291C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _533C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("533C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property autosize() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autosize", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property barview1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barview1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property barview2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barview2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brow_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brow-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property brow_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brow-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cancel_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cancel-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property convert_to_word_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("convert to word-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property convert_to_word_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("convert to word-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property correlation_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("correlation-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property correlation_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("correlation-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property data_link_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data link-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property data_link_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("data link-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property edit_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property edit_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exit_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exit_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property graph_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("graph-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property graph_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("graph-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property help_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property help_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property histogram_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("histogram-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property histogram_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("histogram-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property histogram_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("histogram-03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property histogram_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("histogram-04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property new_08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new-08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property patient_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("patient-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property patient_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("patient-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pie_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pie-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pie_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pie-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property print_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property print_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property galdaviologo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("galdaviologo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property save_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property save_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property set_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("set-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property set_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("set-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk1024x100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk1024x100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk1024x80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk1024x80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk120x26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk120x26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk26x26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk26x26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk26x80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk26x80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk52x52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk52x52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk52x80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk52x80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property silk75x75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silk75x75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property statistics_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("statistics-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property statistics_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("statistics-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property strech() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("strech", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property table_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("table-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property table_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("table-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property user_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property user_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property wave_graph_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wave graph-01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property wave_graph_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wave graph-02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
