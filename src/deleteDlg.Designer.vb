<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class deleteDlg
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deleteDlg))
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.rbOne = New System.Windows.Forms.RadioButton()
        Me.LanguageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientDataSet2 = New galdavio.PatientDataSet2()
        Me.rbFrom = New System.Windows.Forms.RadioButton()
        Me.cboOne = New System.Windows.Forms.ComboBox()
        Me.cboFrom = New System.Windows.Forms.ComboBox()
        Me.cboTo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LanguageTableAdapter = New galdavio.PatientDataSet2TableAdapters.LanguageTableAdapter()
        CType(Me.LanguageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackgroundImage = My.Resources.Resources.delete_01
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.Location = New System.Drawing.Point(293, 12)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(45, 35)
        Me.btnDelete.TabIndex = 15
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'rbOne
        '
        Me.rbOne.Checked = True
        Me.rbOne.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Gr_DeleteOne", True))
        Me.rbOne.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOne.Location = New System.Drawing.Point(12, 12)
        Me.rbOne.Name = "rbOne"
        Me.rbOne.Size = New System.Drawing.Size(150, 35)
        Me.rbOne.TabIndex = 16
        Me.rbOne.TabStop = True
        Me.rbOne.Text = "Delete one"
        Me.rbOne.UseVisualStyleBackColor = True
        '
        'LanguageBindingSource
        '
        Me.LanguageBindingSource.DataMember = "Language"
        Me.LanguageBindingSource.DataSource = Me.PatientDataSet2
        '
        'PatientDataSet2
        '
        Me.PatientDataSet2.DataSetName = "PatientDataSet2"
        Me.PatientDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rbFrom
        '
        Me.rbFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Gr_DeleteFrom", True))
        Me.rbFrom.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFrom.Location = New System.Drawing.Point(12, 52)
        Me.rbFrom.Name = "rbFrom"
        Me.rbFrom.Size = New System.Drawing.Size(150, 35)
        Me.rbFrom.TabIndex = 17
        Me.rbFrom.Text = "Delete from"
        Me.rbFrom.UseVisualStyleBackColor = True
        '
        'cboOne
        '
        Me.cboOne.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOne.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboOne.ForeColor = System.Drawing.Color.DimGray
        Me.cboOne.FormattingEnabled = True
        Me.cboOne.Location = New System.Drawing.Point(171, 19)
        Me.cboOne.Name = "cboOne"
        Me.cboOne.Size = New System.Drawing.Size(52, 23)
        Me.cboOne.TabIndex = 18
        '
        'cboFrom
        '
        Me.cboFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrom.Enabled = False
        Me.cboFrom.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboFrom.ForeColor = System.Drawing.Color.DimGray
        Me.cboFrom.FormattingEnabled = True
        Me.cboFrom.Location = New System.Drawing.Point(171, 58)
        Me.cboFrom.Name = "cboFrom"
        Me.cboFrom.Size = New System.Drawing.Size(52, 23)
        Me.cboFrom.TabIndex = 19
        '
        'cboTo
        '
        Me.cboTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTo.Enabled = False
        Me.cboTo.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboTo.ForeColor = System.Drawing.Color.DimGray
        Me.cboTo.FormattingEnabled = True
        Me.cboTo.Location = New System.Drawing.Point(281, 58)
        Me.cboTo.Name = "cboTo"
        Me.cboTo.Size = New System.Drawing.Size(52, 23)
        Me.cboTo.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(229, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 35)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "to"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LanguageTableAdapter
        '
        Me.LanguageTableAdapter.ClearBeforeFill = True
        '
        'deleteDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(346, 94)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboTo)
        Me.Controls.Add(Me.cboFrom)
        Me.Controls.Add(Me.cboOne)
        Me.Controls.Add(Me.rbFrom)
        Me.Controls.Add(Me.rbOne)
        Me.Controls.Add(Me.btnDelete)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "deleteDlg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Delete Patient Data"
        CType(Me.LanguageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents rbOne As System.Windows.Forms.RadioButton
    Friend WithEvents rbFrom As System.Windows.Forms.RadioButton
    Friend WithEvents cboOne As System.Windows.Forms.ComboBox
    Friend WithEvents cboFrom As System.Windows.Forms.ComboBox
    Friend WithEvents cboTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PatientDataSet2 As galdavio.PatientDataSet2
    Friend WithEvents LanguageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LanguageTableAdapter As galdavio.PatientDataSet2TableAdapters.LanguageTableAdapter
End Class
